<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDmsEmailTest
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtNoEmails As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtEmailAdd As DorleVo.DmsTextBox
    Friend WithEvents dmsBtnGo As DorleVo.DmsButton
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents dmsTxtInfo As DorleVo.DmsTextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDmsEmailTest))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dmsTxtInfo = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.dmsBtnGo = New DorleVo.DmsButton()
        Me.dmsTxtEmailAdd = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.dmsTxtNoEmails = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 330)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(768, 24)
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.dmsTxtInfo)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.dmsBtnGo)
        Me.Panel1.Controls.Add(Me.dmsTxtEmailAdd)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.dmsTxtNoEmails)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(768, 328)
        Me.Panel1.TabIndex = 1
        '
        'dmsTxtInfo
        '
        Me.dmsTxtInfo.Amc = 3
        Me.dmsTxtInfo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsTxtInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.dmsTxtInfo.Location = New System.Drawing.Point(112, 64)
        Me.dmsTxtInfo.MultiLine = True
        Me.dmsTxtInfo.MultiLineSeperator = "ü"
        Me.dmsTxtInfo.Name = "dmsTxtInfo"
        Me.dmsTxtInfo.Password = False
        Me.dmsTxtInfo.RecordName = "emailpars"
        Me.dmsTxtInfo.Size = New System.Drawing.Size(632, 248)
        Me.dmsTxtInfo.Svmc = 0
        Me.dmsTxtInfo.TabIndex = 6
        Me.dmsTxtInfo.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.dmsTxtInfo.Vmc = 0
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Empty
        Me.Label3.Location = New System.Drawing.Point(32, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 16)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Info/Progress"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dmsBtnGo
        '
        Me.dmsBtnGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnGo.BackColor = System.Drawing.Color.MediumBlue
        Me.dmsBtnGo.DefaultButton = False
        Me.dmsBtnGo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnGo.ForeColor = System.Drawing.Color.White
        Me.dmsBtnGo.Location = New System.Drawing.Point(672, 24)
        Me.dmsBtnGo.Name = "dmsBtnGo"
        Me.dmsBtnGo.Size = New System.Drawing.Size(72, 24)
        Me.dmsBtnGo.TabIndex = 4
        Me.dmsBtnGo.Text = "Go"
        '
        'dmsTxtEmailAdd
        '
        Me.dmsTxtEmailAdd.Amc = 2
        Me.dmsTxtEmailAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsTxtEmailAdd.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.dmsTxtEmailAdd.Location = New System.Drawing.Point(320, 24)
        Me.dmsTxtEmailAdd.MultiLine = False
        Me.dmsTxtEmailAdd.MultiLineSeperator = "ü"
        Me.dmsTxtEmailAdd.Name = "dmsTxtEmailAdd"
        Me.dmsTxtEmailAdd.Password = False
        Me.dmsTxtEmailAdd.RecordName = "emailpars"
        Me.dmsTxtEmailAdd.Size = New System.Drawing.Size(344, 24)
        Me.dmsTxtEmailAdd.Svmc = 0
        Me.dmsTxtEmailAdd.TabIndex = 3
        Me.dmsTxtEmailAdd.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.dmsTxtEmailAdd.Vmc = 0
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(240, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Email Address"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dmsTxtNoEmails
        '
        Me.dmsTxtNoEmails.Amc = 1
        Me.dmsTxtNoEmails.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.dmsTxtNoEmails.Location = New System.Drawing.Point(112, 24)
        Me.dmsTxtNoEmails.MultiLine = False
        Me.dmsTxtNoEmails.MultiLineSeperator = "ü"
        Me.dmsTxtNoEmails.Name = "dmsTxtNoEmails"
        Me.dmsTxtNoEmails.Password = False
        Me.dmsTxtNoEmails.RecordName = "emailpars"
        Me.dmsTxtNoEmails.Size = New System.Drawing.Size(104, 24)
        Me.dmsTxtNoEmails.Svmc = 0
        Me.dmsTxtNoEmails.TabIndex = 1
        Me.dmsTxtNoEmails.Type = DorleVo.DmsTextBox.DataType.WholeNumber
        Me.dmsTxtNoEmails.Vmc = 0
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Number of Emails"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmDmsEmailTest
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(768, 354)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmDmsEmailTest"
        Me.Text = "Dms Internal - Email Test Run"
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
