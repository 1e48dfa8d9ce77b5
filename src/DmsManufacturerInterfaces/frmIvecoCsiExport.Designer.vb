Imports TalvoTia
Imports DorleVo
Imports PrideRel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmIvecoCsiExport
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIvecoCsiExport))
        Me.SapTextBox = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.OutletTextBox = New DorleVo.DmsTextBox()
        Me.FilenameTextBox = New DorleVo.DmsTextBox()
        Me.EmailAddTextBox = New DorleVo.DmsTextBox()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.btnSave = New DorleVo.DmsButton()
        Me.btnExport = New DorleVo.DmsButton()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.DateFromTextBox = New DorleVo.DmsTextBox()
        Me.DateToTextBox = New DorleVo.DmsTextBox()
        Me.BranchLookup = New DorleVo.DmsLookup()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.EmailFromTextBox = New DorleVo.DmsTextBox()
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
        'SapTextBox
        '
        Me.SapTextBox.Amc = 2
        Me.SapTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.SapTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SapTextBox.IsSage = False
        Me.SapTextBox.Location = New System.Drawing.Point(182, 64)
        Me.SapTextBox.MultiLine = False
        Me.SapTextBox.MultiLineSeperator = "ü"
        Me.SapTextBox.Name = "SapTextBox"
        Me.SapTextBox.Password = False
        Me.SapTextBox.RecordName = "csi"
        Me.SapTextBox.SelectionStart = 0
        Me.SapTextBox.Size = New System.Drawing.Size(216, 24)
        Me.SapTextBox.Svmc = 0
        Me.SapTextBox.TabIndex = 2
        Me.SapTextBox.Type = DorleVo.DmsTextBox.DataType.General
        Me.SapTextBox.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(48, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "SAP Code"
        Me.Label2.TextAlign = Nothing
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(48, 96)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(58, 13)
        Me.DmsLabel1.TabIndex = 9
        Me.DmsLabel1.Text = "Outlet Code"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(48, 126)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(91, 13)
        Me.DmsLabel2.TabIndex = 10
        Me.DmsLabel2.Text = "Filename to Create"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(48, 156)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(118, 13)
        Me.DmsLabel3.TabIndex = 11
        Me.DmsLabel3.Text = "Recipients Email Address"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'OutletTextBox
        '
        Me.OutletTextBox.Amc = 3
        Me.OutletTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.OutletTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutletTextBox.IsSage = False
        Me.OutletTextBox.Location = New System.Drawing.Point(182, 96)
        Me.OutletTextBox.MultiLine = False
        Me.OutletTextBox.MultiLineSeperator = "ü"
        Me.OutletTextBox.Name = "OutletTextBox"
        Me.OutletTextBox.Password = False
        Me.OutletTextBox.RecordName = "csi"
        Me.OutletTextBox.SelectionStart = 0
        Me.OutletTextBox.Size = New System.Drawing.Size(216, 24)
        Me.OutletTextBox.Svmc = 0
        Me.OutletTextBox.TabIndex = 3
        Me.OutletTextBox.Type = DorleVo.DmsTextBox.DataType.General
        Me.OutletTextBox.Vmc = 0
        '
        'FilenameTextBox
        '
        Me.FilenameTextBox.Amc = 4
        Me.FilenameTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.FilenameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilenameTextBox.IsSage = False
        Me.FilenameTextBox.Location = New System.Drawing.Point(182, 126)
        Me.FilenameTextBox.MultiLine = False
        Me.FilenameTextBox.MultiLineSeperator = "ü"
        Me.FilenameTextBox.Name = "FilenameTextBox"
        Me.FilenameTextBox.Password = False
        Me.FilenameTextBox.RecordName = "csi"
        Me.FilenameTextBox.SelectionStart = 0
        Me.FilenameTextBox.Size = New System.Drawing.Size(216, 24)
        Me.FilenameTextBox.Svmc = 0
        Me.FilenameTextBox.TabIndex = 4
        Me.FilenameTextBox.Type = DorleVo.DmsTextBox.DataType.General
        Me.FilenameTextBox.Vmc = 0
        '
        'EmailAddTextBox
        '
        Me.EmailAddTextBox.Amc = 5
        Me.EmailAddTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.EmailAddTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailAddTextBox.IsSage = False
        Me.EmailAddTextBox.Location = New System.Drawing.Point(182, 156)
        Me.EmailAddTextBox.MultiLine = False
        Me.EmailAddTextBox.MultiLineSeperator = "ü"
        Me.EmailAddTextBox.Name = "EmailAddTextBox"
        Me.EmailAddTextBox.Password = False
        Me.EmailAddTextBox.RecordName = "csi"
        Me.EmailAddTextBox.SelectionStart = 0
        Me.EmailAddTextBox.Size = New System.Drawing.Size(312, 24)
        Me.EmailAddTextBox.Svmc = 0
        Me.EmailAddTextBox.TabIndex = 5
        Me.EmailAddTextBox.Type = DorleVo.DmsTextBox.DataType.Email
        Me.EmailAddTextBox.Vmc = 0
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(48, 32)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(33, 13)
        Me.DmsLabel4.TabIndex = 15
        Me.DmsLabel4.Text = "Branch"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'btnSave
        '
        Me.btnSave.DefaultButton = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(48, 219)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnExport
        '
        Me.btnExport.DefaultButton = False
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Location = New System.Drawing.Point(48, 354)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.TabIndex = 9
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = False
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(48, 292)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(50, 13)
        Me.DmsLabel5.TabIndex = 18
        Me.DmsLabel5.Text = "Date From"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(48, 323)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(38, 13)
        Me.DmsLabel6.TabIndex = 19
        Me.DmsLabel6.Text = "Date To"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'DateFromTextBox
        '
        Me.DateFromTextBox.Amc = 2
        Me.DateFromTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DateFromTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateFromTextBox.IsSage = False
        Me.DateFromTextBox.Location = New System.Drawing.Point(182, 292)
        Me.DateFromTextBox.MultiLine = False
        Me.DateFromTextBox.MultiLineSeperator = "ü"
        Me.DateFromTextBox.Name = "DateFromTextBox"
        Me.DateFromTextBox.Password = False
        Me.DateFromTextBox.RecordName = "Data"
        Me.DateFromTextBox.SelectionStart = 0
        Me.DateFromTextBox.Size = New System.Drawing.Size(172, 24)
        Me.DateFromTextBox.Svmc = 0
        Me.DateFromTextBox.TabIndex = 7
        Me.DateFromTextBox.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DateFromTextBox.Vmc = 0
        '
        'DateToTextBox
        '
        Me.DateToTextBox.Amc = 3
        Me.DateToTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DateToTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateToTextBox.IsSage = False
        Me.DateToTextBox.Location = New System.Drawing.Point(182, 323)
        Me.DateToTextBox.MultiLine = False
        Me.DateToTextBox.MultiLineSeperator = "ü"
        Me.DateToTextBox.Name = "DateToTextBox"
        Me.DateToTextBox.Password = False
        Me.DateToTextBox.RecordName = "Data"
        Me.DateToTextBox.SelectionStart = 0
        Me.DateToTextBox.Size = New System.Drawing.Size(172, 24)
        Me.DateToTextBox.Svmc = 0
        Me.DateToTextBox.TabIndex = 8
        Me.DateToTextBox.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DateToTextBox.Vmc = 0
        '
        'BranchLookup
        '
        Me.BranchLookup.AllowCreate = False
        Me.BranchLookup.Amc = 1
        Me.BranchLookup.DefaultValue = "1"
        Me.BranchLookup.Description = Nothing
        Me.BranchLookup.DmsRecordName = "BranchNo"
        Me.BranchLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchLookup.IsCompany = False
        Me.BranchLookup.Location = New System.Drawing.Point(182, 32)
        Me.BranchLookup.LookupAmc = "1"
        Me.BranchLookup.LookupFileName = "PARAMETERS"
        Me.BranchLookup.LookupItemName = "BRANCH.LIST"
        Me.BranchLookup.Name = "BranchLookup"
        Me.BranchLookup.Size = New System.Drawing.Size(216, 24)
        Me.BranchLookup.Svmc = 0
        Me.BranchLookup.TabIndex = 1
        Me.BranchLookup.Value = Nothing
        Me.BranchLookup.Vmc = 0
        '
        'DmsLabel7
        '
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(48, 186)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(93, 13)
        Me.DmsLabel7.TabIndex = 20
        Me.DmsLabel7.Text = "From Email Address"
        Me.DmsLabel7.TextAlign = Nothing
        '
        'EmailFromTextBox
        '
        Me.EmailFromTextBox.Amc = 6
        Me.EmailFromTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.EmailFromTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailFromTextBox.IsSage = False
        Me.EmailFromTextBox.Location = New System.Drawing.Point(182, 186)
        Me.EmailFromTextBox.MultiLine = False
        Me.EmailFromTextBox.MultiLineSeperator = "ü"
        Me.EmailFromTextBox.Name = "EmailFromTextBox"
        Me.EmailFromTextBox.Password = False
        Me.EmailFromTextBox.RecordName = "csi"
        Me.EmailFromTextBox.SelectionStart = 0
        Me.EmailFromTextBox.Size = New System.Drawing.Size(312, 24)
        Me.EmailFromTextBox.Svmc = 0
        Me.EmailFromTextBox.TabIndex = 21
        Me.EmailFromTextBox.Type = DorleVo.DmsTextBox.DataType.Email
        Me.EmailFromTextBox.Vmc = 0
        '
        'frmIvecoCsiExport
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.EmailFromTextBox)
        Me.Controls.Add(Me.DmsLabel7)
        Me.Controls.Add(Me.BranchLookup)
        Me.Controls.Add(Me.DateToTextBox)
        Me.Controls.Add(Me.DateFromTextBox)
        Me.Controls.Add(Me.DmsLabel6)
        Me.Controls.Add(Me.DmsLabel5)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.DmsLabel4)
        Me.Controls.Add(Me.EmailAddTextBox)
        Me.Controls.Add(Me.FilenameTextBox)
        Me.Controls.Add(Me.OutletTextBox)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SapTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmIvecoCsiExport"
        Me.Text = "Iveco CSI"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.SapTextBox, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.OutletTextBox, 0)
        Me.Controls.SetChildIndex(Me.FilenameTextBox, 0)
        Me.Controls.SetChildIndex(Me.EmailAddTextBox, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel4, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.btnExport, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel5, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel6, 0)
        Me.Controls.SetChildIndex(Me.DateFromTextBox, 0)
        Me.Controls.SetChildIndex(Me.DateToTextBox, 0)
        Me.Controls.SetChildIndex(Me.BranchLookup, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel7, 0)
        Me.Controls.SetChildIndex(Me.EmailFromTextBox, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SapTextBox As DmsTextBox
    Friend WithEvents Label2 As DmsLabel
    Friend WithEvents DmsLabel1 As DmsLabel
    Friend WithEvents DmsLabel2 As DmsLabel
    Friend WithEvents DmsLabel3 As DmsLabel
    Friend WithEvents OutletTextBox As DmsTextBox
    Friend WithEvents FilenameTextBox As DmsTextBox
    Friend WithEvents EmailAddTextBox As DmsTextBox
    Friend WithEvents DmsLabel4 As DmsLabel
    Friend WithEvents btnSave As DmsButton
    Friend WithEvents btnExport As DmsButton
    Friend WithEvents DmsLabel5 As DmsLabel
    Friend WithEvents DmsLabel6 As DmsLabel
    Friend WithEvents DateFromTextBox As DmsTextBox
    Friend WithEvents DateToTextBox As DmsTextBox
    Friend WithEvents BranchLookup As DmsLookup
    Friend WithEvents DmsLabel7 As DmsLabel
    Friend WithEvents EmailFromTextBox As DmsTextBox
End Class
