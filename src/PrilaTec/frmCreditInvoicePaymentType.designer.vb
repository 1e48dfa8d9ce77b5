<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreditInvoicePaymentType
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCreditInvoicePaymentType))
        Me.DmsPaymentMethod1 = New DorleVo.DmsPaymentMethod()
        Me.btnCredit = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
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
        'DmsPaymentMethod1
        '
        Me.DmsPaymentMethod1.AllowDirectPosting = False
        Me.DmsPaymentMethod1.Amc = 1
        Me.DmsPaymentMethod1.DmsDataControl = Nothing
        Me.DmsPaymentMethod1.InvoiceTotal = "0"
        Me.DmsPaymentMethod1.Location = New System.Drawing.Point(9, 9)
        Me.DmsPaymentMethod1.LoyaltyPointsAllocated = 0
        Me.DmsPaymentMethod1.LoyaltyPointsAvailable = 0
        Me.DmsPaymentMethod1.MaximumSize = New System.Drawing.Size(430, 190)
        Me.DmsPaymentMethod1.MinimumSize = New System.Drawing.Size(430, 190)
        Me.DmsPaymentMethod1.Name = "DmsPaymentMethod1"
        Me.DmsPaymentMethod1.RecordName = "creditinvoice"
        Me.DmsPaymentMethod1.Size = New System.Drawing.Size(430, 190)
        Me.DmsPaymentMethod1.TabIndex = 2
        '
        'btnCredit
        '
        Me.btnCredit.DefaultButton = False
        Me.btnCredit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCredit.Location = New System.Drawing.Point(364, 214)
        Me.btnCredit.Name = "btnCredit"
        Me.btnCredit.Size = New System.Drawing.Size(75, 23)
        Me.btnCredit.TabIndex = 3
        Me.btnCredit.Text = "Credit"
        Me.btnCredit.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(272, 214)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmCreaditInvoicePaymentType
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(449, 248)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCredit)
        Me.Controls.Add(Me.DmsPaymentMethod1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCreaditInvoicePaymentType"
        Me.Text = "Credit Invoice Payment Type"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsPaymentMethod1, 0)
        Me.Controls.SetChildIndex(Me.btnCredit, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DmsPaymentMethod1 As DorleVo.DmsPaymentMethod
    Friend WithEvents btnCredit As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
End Class
