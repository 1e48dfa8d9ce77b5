<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCallConnected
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCallConnected))
        Me.PnlSingleCustomer = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PnlActiveEnquiry = New DevExpress.XtraEditors.PanelControl()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LblEnqNo = New DevExpress.XtraEditors.LabelControl()
        Me.PnlActiveJob = New DevExpress.XtraEditors.PanelControl()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PnlCustomerName = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LblCustName = New DevExpress.XtraEditors.LabelControl()
        Me.DmsButton1 = New DorleVo.DmsButton()
        CType(Me.PnlSingleCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlSingleCustomer.SuspendLayout()
        CType(Me.PnlActiveEnquiry, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlActiveEnquiry.SuspendLayout()
        CType(Me.PnlActiveJob, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlActiveJob.SuspendLayout()
        CType(Me.PnlCustomerName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlCustomerName.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 274)
        Me.StatusBar1.Size = New System.Drawing.Size(637, 24)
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
        'PnlSingleCustomer
        '
        Me.PnlSingleCustomer.Controls.Add(Me.LabelControl1)
        Me.PnlSingleCustomer.Controls.Add(Me.PnlActiveEnquiry)
        Me.PnlSingleCustomer.Controls.Add(Me.PnlActiveJob)
        Me.PnlSingleCustomer.Controls.Add(Me.PnlCustomerName)
        Me.PnlSingleCustomer.Location = New System.Drawing.Point(3, 25)
        Me.PnlSingleCustomer.Name = "PnlSingleCustomer"
        Me.PnlSingleCustomer.Size = New System.Drawing.Size(419, 195)
        Me.PnlSingleCustomer.TabIndex = 7
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(4, 5)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(162, 25)
        Me.LabelControl1.TabIndex = 18
        Me.LabelControl1.Text = "Call Connected - "
        '
        'PnlActiveEnquiry
        '
        Me.PnlActiveEnquiry.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PnlActiveEnquiry.Appearance.Options.UseBackColor = True
        Me.PnlActiveEnquiry.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PnlActiveEnquiry.Controls.Add(Me.DmsButton3)
        Me.PnlActiveEnquiry.Controls.Add(Me.LabelControl8)
        Me.PnlActiveEnquiry.Controls.Add(Me.LblEnqNo)
        Me.PnlActiveEnquiry.Location = New System.Drawing.Point(4, 134)
        Me.PnlActiveEnquiry.Name = "PnlActiveEnquiry"
        Me.PnlActiveEnquiry.Size = New System.Drawing.Size(410, 46)
        Me.PnlActiveEnquiry.TabIndex = 13
        '
        'DmsButton3
        '
        Me.DmsButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton3.Appearance.Options.UseFont = True
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Location = New System.Drawing.Point(317, 10)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(90, 25)
        Me.DmsButton3.TabIndex = 16
        Me.DmsButton3.Text = "View Enquiry"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(177, 33)
        Me.LabelControl8.TabIndex = 13
        Me.LabelControl8.Text = "Active Enquiry:"
        '
        'LblEnqNo
        '
        Me.LblEnqNo.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEnqNo.Appearance.Options.UseFont = True
        Me.LblEnqNo.Location = New System.Drawing.Point(186, 3)
        Me.LblEnqNo.Name = "LblEnqNo"
        Me.LblEnqNo.Size = New System.Drawing.Size(112, 33)
        Me.LblEnqNo.TabIndex = 12
        Me.LblEnqNo.Text = "{Enq No}"
        '
        'PnlActiveJob
        '
        Me.PnlActiveJob.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PnlActiveJob.Appearance.Options.UseBackColor = True
        Me.PnlActiveJob.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PnlActiveJob.Controls.Add(Me.DmsButton2)
        Me.PnlActiveJob.Controls.Add(Me.LabelControl2)
        Me.PnlActiveJob.Controls.Add(Me.LabelControl3)
        Me.PnlActiveJob.Location = New System.Drawing.Point(4, 87)
        Me.PnlActiveJob.Name = "PnlActiveJob"
        Me.PnlActiveJob.Size = New System.Drawing.Size(410, 41)
        Me.PnlActiveJob.TabIndex = 12
        '
        'DmsButton2
        '
        Me.DmsButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(317, 9)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(88, 25)
        Me.DmsButton2.TabIndex = 16
        Me.DmsButton2.Text = "View Job"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(3, 1)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(129, 33)
        Me.LabelControl2.TabIndex = 12
        Me.LabelControl2.Text = "Active Job:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(138, 1)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(108, 33)
        Me.LabelControl3.TabIndex = 11
        Me.LabelControl3.Text = "{Job No}"
        '
        'PnlCustomerName
        '
        Me.PnlCustomerName.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PnlCustomerName.Appearance.Options.UseBackColor = True
        Me.PnlCustomerName.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PnlCustomerName.Controls.Add(Me.LabelControl6)
        Me.PnlCustomerName.Controls.Add(Me.LblCustName)
        Me.PnlCustomerName.Controls.Add(Me.DmsButton1)
        Me.PnlCustomerName.Location = New System.Drawing.Point(4, 41)
        Me.PnlCustomerName.Name = "PnlCustomerName"
        Me.PnlCustomerName.Size = New System.Drawing.Size(410, 40)
        Me.PnlCustomerName.TabIndex = 14
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(79, 33)
        Me.LabelControl6.TabIndex = 17
        Me.LabelControl6.Text = "Name:"
        '
        'LblCustName
        '
        Me.LblCustName.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCustName.Appearance.Options.UseFont = True
        Me.LblCustName.Location = New System.Drawing.Point(88, 3)
        Me.LblCustName.Name = "LblCustName"
        Me.LblCustName.Size = New System.Drawing.Size(217, 33)
        Me.LblCustName.TabIndex = 16
        Me.LblCustName.Text = "{Customer Name}"
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(317, 3)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(88, 25)
        Me.DmsButton1.TabIndex = 15
        Me.DmsButton1.Text = "View Customer"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'FrmCallConnected
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(642, 298)
        Me.Controls.Add(Me.PnlSingleCustomer)
        Me.Name = "FrmCallConnected"
        Me.Text = "FrmCallConnected"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.PnlSingleCustomer, 0)
        CType(Me.PnlSingleCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlSingleCustomer.ResumeLayout(False)
        Me.PnlSingleCustomer.PerformLayout()
        CType(Me.PnlActiveEnquiry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlActiveEnquiry.ResumeLayout(False)
        Me.PnlActiveEnquiry.PerformLayout()
        CType(Me.PnlActiveJob, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlActiveJob.ResumeLayout(False)
        Me.PnlActiveJob.PerformLayout()
        CType(Me.PnlCustomerName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlCustomerName.ResumeLayout(False)
        Me.PnlCustomerName.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PnlSingleCustomer As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PnlActiveEnquiry As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblEnqNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PnlActiveJob As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PnlCustomerName As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblCustName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
End Class
