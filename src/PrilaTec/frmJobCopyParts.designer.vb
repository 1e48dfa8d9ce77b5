<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJobCopyParts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJobCopyParts))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.tblPartsOnJob = New DorleVo.DmsTable()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.tblPartsTo = New DorleVo.DmsTable()
        Me.btnConfirm = New DorleVo.DmsButton()
        Me.lblFrom = New DorleVo.DmsLabel()
        Me.lblTo = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.btnQtyUp = New DorleVo.DmsButton()
        Me.btnQtyDown = New DorleVo.DmsButton()
        Me.pnlQtyMod = New System.Windows.Forms.Panel()
        Me.lblToPartQtyIfno = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.lblWarn = New DorleVo.DmsLabel()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.pnlQtyMod.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 425)
        Me.StatusBar1.Size = New System.Drawing.Size(919, 24)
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
        Me.Label1.Location = New System.Drawing.Point(32, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Job From"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(479, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Job To"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(108, 19)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Job"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 3
        Me.DmsTextBox1.TabStop = False
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(549, 17)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Job"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 1
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        '
        'tblPartsOnJob
        '
        Me.tblPartsOnJob.AllowManualSort = False
        Me.tblPartsOnJob.AllowMultiSelect = False
        Me.tblPartsOnJob.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPartsOnJob.Appearance.Options.UseFont = True
        Me.tblPartsOnJob.Backcolor = System.Drawing.Color.Empty
        Me.tblPartsOnJob.Checked = False
        Me.tblPartsOnJob.Cols = 0
        Me.tblPartsOnJob.ColumnAutoSize = True
        Me.tblPartsOnJob.DmsDataControl = Nothing
        Me.tblPartsOnJob.Location = New System.Drawing.Point(35, 88)
        Me.tblPartsOnJob.Name = "tblPartsOnJob"
        Me.tblPartsOnJob.NoRefresh = False
        Me.tblPartsOnJob.Size = New System.Drawing.Size(400, 240)
        Me.tblPartsOnJob.TabIndex = 5
        Me.tblPartsOnJob.TableStyle = DorleVo.DmsTable.Style.List
        Me.tblPartsOnJob.TabStop = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(35, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Parts on Job "
        Me.Label3.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(479, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Parts to Transfer"
        Me.Label4.TextAlign = Nothing
        '
        'tblPartsTo
        '
        Me.tblPartsTo.AllowManualSort = False
        Me.tblPartsTo.AllowMultiSelect = False
        Me.tblPartsTo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPartsTo.Appearance.Options.UseFont = True
        Me.tblPartsTo.Backcolor = System.Drawing.Color.Empty
        Me.tblPartsTo.Checked = False
        Me.tblPartsTo.Cols = 0
        Me.tblPartsTo.ColumnAutoSize = True
        Me.tblPartsTo.DmsDataControl = Nothing
        Me.tblPartsTo.Location = New System.Drawing.Point(482, 88)
        Me.tblPartsTo.Name = "tblPartsTo"
        Me.tblPartsTo.NoRefresh = False
        Me.tblPartsTo.Size = New System.Drawing.Size(400, 240)
        Me.tblPartsTo.TabIndex = 7
        Me.tblPartsTo.TableStyle = DorleVo.DmsTable.Style.List
        Me.tblPartsTo.TabStop = False
        '
        'btnConfirm
        '
        Me.btnConfirm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirm.Appearance.Options.UseFont = True
        Me.btnConfirm.DefaultButton = False
        Me.btnConfirm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirm.Location = New System.Drawing.Point(816, 382)
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(75, 23)
        Me.btnConfirm.TabIndex = 9
        Me.btnConfirm.TabStop = False
        Me.btnConfirm.Text = "Confirm"
        Me.btnConfirm.UseVisualStyleBackColor = False
        '
        'lblFrom
        '
        Me.lblFrom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblFrom.ImageAlign = Nothing
        Me.lblFrom.Location = New System.Drawing.Point(194, 21)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(24, 13)
        Me.lblFrom.TabIndex = 10
        Me.lblFrom.Text = "From"
        Me.lblFrom.TextAlign = Nothing
        '
        'lblTo
        '
        Me.lblTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTo.ImageAlign = Nothing
        Me.lblTo.Location = New System.Drawing.Point(635, 21)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(12, 13)
        Me.lblTo.TabIndex = 11
        Me.lblTo.Text = "To"
        Me.lblTo.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(243, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Modify Line Qty"
        Me.Label5.TextAlign = Nothing
        '
        'btnQtyUp
        '
        Me.btnQtyUp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQtyUp.Appearance.Options.UseFont = True
        Me.btnQtyUp.DefaultButton = False
        Me.btnQtyUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQtyUp.Location = New System.Drawing.Point(329, 5)
        Me.btnQtyUp.Name = "btnQtyUp"
        Me.btnQtyUp.Size = New System.Drawing.Size(30, 23)
        Me.btnQtyUp.TabIndex = 13
        Me.btnQtyUp.TabStop = False
        Me.btnQtyUp.Text = "+"
        Me.btnQtyUp.UseVisualStyleBackColor = False
        '
        'btnQtyDown
        '
        Me.btnQtyDown.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnQtyDown.Appearance.Options.UseFont = True
        Me.btnQtyDown.DefaultButton = False
        Me.btnQtyDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQtyDown.Location = New System.Drawing.Point(365, 5)
        Me.btnQtyDown.Name = "btnQtyDown"
        Me.btnQtyDown.Size = New System.Drawing.Size(30, 23)
        Me.btnQtyDown.TabIndex = 14
        Me.btnQtyDown.TabStop = False
        Me.btnQtyDown.Text = "-"
        Me.btnQtyDown.UseVisualStyleBackColor = False
        '
        'pnlQtyMod
        '
        Me.pnlQtyMod.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlQtyMod.Controls.Add(Me.lblToPartQtyIfno)
        Me.pnlQtyMod.Controls.Add(Me.Label5)
        Me.pnlQtyMod.Controls.Add(Me.btnQtyDown)
        Me.pnlQtyMod.Controls.Add(Me.btnQtyUp)
        Me.pnlQtyMod.Enabled = False
        Me.pnlQtyMod.Location = New System.Drawing.Point(482, 327)
        Me.pnlQtyMod.Name = "pnlQtyMod"
        Me.pnlQtyMod.Size = New System.Drawing.Size(400, 36)
        Me.pnlQtyMod.TabIndex = 15
        '
        'lblToPartQtyIfno
        '
        Me.lblToPartQtyIfno.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblToPartQtyIfno.ImageAlign = Nothing
        Me.lblToPartQtyIfno.Location = New System.Drawing.Point(3, 10)
        Me.lblToPartQtyIfno.Name = "lblToPartQtyIfno"
        Me.lblToPartQtyIfno.Size = New System.Drawing.Size(12, 13)
        Me.lblToPartQtyIfno.TabIndex = 15
        Me.lblToPartQtyIfno.Text = "To"
        Me.lblToPartQtyIfno.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Appearance.Options.UseFont = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(479, 366)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(230, 13)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "* Surplus quantities will remain on the original job."
        Me.Label6.TextAlign = Nothing
        '
        'lblWarn
        '
        Me.lblWarn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarn.Appearance.ForeColor = System.Drawing.Color.Crimson
        Me.lblWarn.Appearance.Options.UseFont = True
        Me.lblWarn.Appearance.Options.UseForeColor = True
        Me.lblWarn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWarn.ImageAlign = Nothing
        Me.lblWarn.Location = New System.Drawing.Point(565, 51)
        Me.lblWarn.Name = "lblWarn"
        Me.lblWarn.Size = New System.Drawing.Size(5, 20)
        Me.lblWarn.TabIndex = 17
        Me.lblWarn.Text = "!"
        Me.lblWarn.TextAlign = Nothing
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(735, 382)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.TabStop = False
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmJobCopyParts
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(919, 449)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lblWarn)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.pnlQtyMod)
        Me.Controls.Add(Me.lblTo)
        Me.Controls.Add(Me.lblFrom)
        Me.Controls.Add(Me.btnConfirm)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.tblPartsTo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tblPartsOnJob)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmJobCopyParts"
        Me.Text = "Transfer Parts to Other Job"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.tblPartsOnJob, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.tblPartsTo, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.btnConfirm, 0)
        Me.Controls.SetChildIndex(Me.lblFrom, 0)
        Me.Controls.SetChildIndex(Me.lblTo, 0)
        Me.Controls.SetChildIndex(Me.pnlQtyMod, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.lblWarn, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.pnlQtyMod.ResumeLayout(False)
        Me.pnlQtyMod.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents btnConfirm As DorleVo.DmsButton
    Friend WithEvents tblPartsOnJob As DorleVo.DmsTable
    Friend WithEvents lblFrom As DorleVo.DmsLabel
    Friend WithEvents lblTo As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents btnQtyUp As DorleVo.DmsButton
    Friend WithEvents btnQtyDown As DorleVo.DmsButton
    Friend WithEvents pnlQtyMod As System.Windows.Forms.Panel
    Friend WithEvents lblToPartQtyIfno As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents lblWarn As DorleVo.DmsLabel
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents tblPartsTo As DorleVo.DmsTable
End Class
