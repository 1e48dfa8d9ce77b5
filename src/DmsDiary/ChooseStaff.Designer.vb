Partial Public Class ChooseStaff
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtStaff As System.Windows.Forms.ListBox
    Friend WithEvents txtSendTo As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents btnDone As DorleVo.DmsButton
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents btnSubtract As DorleVo.DmsButton
    Friend WithEvents btnAll As DorleVo.DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        btnDone = New DorleVo.DmsButton()
        txtStaff = New System.Windows.Forms.ListBox()
        txtSendTo = New System.Windows.Forms.ListBox()
        Label1 = New DorleVo.DmsLabel()
        Label2 = New DorleVo.DmsLabel()
        btnAdd = New DorleVo.DmsButton()
        btnSubtract = New DorleVo.DmsButton()
        btnAll = New DorleVo.DmsButton()
        SuspendLayout()
        ' 
        ' btnDone
        ' 
        btnDone.DefaultButton = False
        btnDone.FlatStyle = FlatStyle.Flat
        btnDone.Location = New System.Drawing.Point(184, 232)
        btnDone.Name = "btnDone"
        btnDone.Size = New System.Drawing.Size(75, 23)
        btnDone.TabIndex = 3
        btnDone.Text = "&Done"
        btnDone.UseVisualStyleBackColor = False
        ' 
        ' txtStaff
        ' 
        txtStaff.Location = New System.Drawing.Point(8, 40)
        txtStaff.Name = "txtStaff"
        txtStaff.Size = New System.Drawing.Size(168, 264)
        txtStaff.Sorted = True
        txtStaff.TabIndex = 4
        ' 
        ' txtSendTo
        ' 
        txtSendTo.Location = New System.Drawing.Point(272, 40)
        txtSendTo.Name = "txtSendTo"
        txtSendTo.Size = New System.Drawing.Size(168, 264)
        txtSendTo.Sorted = True
        txtSendTo.TabIndex = 5
        ' 
        ' Label1
        ' 
        Label1.Appearance.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label1.Appearance.Options.UseFont = True
        Label1.FlatStyle = FlatStyle.Flat
        Label1.ImageAlign = Nothing
        Label1.Location = New System.Drawing.Point(8, 8)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(70, 25)
        Label1.TabIndex = 6
        Label1.Text = "Staff List"
        Label1.TextAlign = "MiddleLeft"
        ' 
        ' Label2
        ' 
        Label2.Appearance.Font = New System.Drawing.Font("Segoe UI Semilight", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CByte(0))
        Label2.Appearance.Options.UseFont = True
        Label2.FlatStyle = FlatStyle.Flat
        Label2.ImageAlign = Nothing
        Label2.Location = New System.Drawing.Point(272, 8)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(67, 25)
        Label2.TabIndex = 7
        Label2.Text = "Send To"
        Label2.TextAlign = "MiddleLeft"
        ' 
        ' btnAdd
        ' 
        btnAdd.DefaultButton = False
        btnAdd.Enabled = False
        btnAdd.FlatStyle = FlatStyle.Flat
        btnAdd.Location = New System.Drawing.Point(184, 88)
        btnAdd.Name = "btnAdd"
        btnAdd.Size = New System.Drawing.Size(75, 23)
        btnAdd.TabIndex = 8
        btnAdd.Text = ">>>>"
        btnAdd.UseVisualStyleBackColor = False
        ' 
        ' btnSubtract
        ' 
        btnSubtract.DefaultButton = False
        btnSubtract.Enabled = False
        btnSubtract.FlatStyle = FlatStyle.Flat
        btnSubtract.Location = New System.Drawing.Point(184, 136)
        btnSubtract.Name = "btnSubtract"
        btnSubtract.Size = New System.Drawing.Size(75, 23)
        btnSubtract.TabIndex = 9
        btnSubtract.Text = "<<<<"
        btnSubtract.UseVisualStyleBackColor = False
        ' 
        ' btnAll
        ' 
        btnAll.DefaultButton = False
        btnAll.FlatStyle = FlatStyle.Flat
        btnAll.Location = New System.Drawing.Point(184, 184)
        btnAll.Name = "btnAll"
        btnAll.Size = New System.Drawing.Size(75, 23)
        btnAll.TabIndex = 10
        btnAll.Text = "&All Staff"
        btnAll.UseVisualStyleBackColor = False
        ' 
        ' ChooseStaff
        ' 
        AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        ClientSize = New System.Drawing.Size(448, 312)
        ControlBox = False
        Controls.Add(btnAll)
        Controls.Add(btnSubtract)
        Controls.Add(btnAdd)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(txtSendTo)
        Controls.Add(txtStaff)
        Controls.Add(btnDone)
        FormBorderStyle = FormBorderStyle.FixedSingle
        Name = "ChooseStaff"
        StartPosition = FormStartPosition.CenterParent
        Text = "Choose Staff"
        ResumeLayout(False)
        PerformLayout()
    End Sub

#End Region

End Class
