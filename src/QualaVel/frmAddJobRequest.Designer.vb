<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddJobRequest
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddJobRequest))
        Me.Request = New System.Windows.Forms.TextBox()
        Me.chkMot = New System.Windows.Forms.CheckBox()
        Me.chkService = New System.Windows.Forms.CheckBox()
        Me.btnAddJob = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.lblDiagnosis = New DorleVo.DmsLabel()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 696)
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
        'Request
        '
        Me.Request.Location = New System.Drawing.Point(12, 24)
        Me.Request.Name = "Request"
        Me.Request.Size = New System.Drawing.Size(264, 20)
        Me.Request.TabIndex = 1
        '
        'chkMot
        '
        Me.chkMot.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkMot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkMot.Location = New System.Drawing.Point(12, 54)
        Me.chkMot.Name = "chkMot"
        Me.chkMot.Size = New System.Drawing.Size(101, 20)
        Me.chkMot.TabIndex = 9
        Me.chkMot.Text = "MOT Required"
        '
        'chkService
        '
        Me.chkService.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkService.Location = New System.Drawing.Point(162, 55)
        Me.chkService.Name = "chkService"
        Me.chkService.Size = New System.Drawing.Size(114, 18)
        Me.chkService.TabIndex = 8
        Me.chkService.Text = "Service Required"
        '
        'btnAddJob
        '
        Me.btnAddJob.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddJob.Appearance.Options.UseFont = True
        Me.btnAddJob.DefaultButton = False
        Me.btnAddJob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddJob.Location = New System.Drawing.Point(332, 24)
        Me.btnAddJob.Name = "btnAddJob"
        Me.btnAddJob.Size = New System.Drawing.Size(59, 20)
        Me.btnAddJob.TabIndex = 10
        Me.btnAddJob.Text = "OK"
        Me.btnAddJob.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(332, 56)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(59, 20)
        Me.DmsButton1.TabIndex = 11
        Me.DmsButton1.Text = "Cancel"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'lblDiagnosis
        '
        Me.lblDiagnosis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDiagnosis.ImageAlign = Nothing
        Me.lblDiagnosis.Location = New System.Drawing.Point(12, 5)
        Me.lblDiagnosis.Name = "lblDiagnosis"
        Me.lblDiagnosis.Size = New System.Drawing.Size(82, 13)
        Me.lblDiagnosis.TabIndex = 12
        Me.lblDiagnosis.Text = "Add Job Request"
        Me.lblDiagnosis.TextAlign = Nothing
        Me.lblDiagnosis.Visible = False
        '
        'frmAddJobRequest
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(403, 89)
        Me.Controls.Add(Me.lblDiagnosis)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.btnAddJob)
        Me.Controls.Add(Me.chkMot)
        Me.Controls.Add(Me.chkService)
        Me.Controls.Add(Me.Request)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmAddJobRequest"
        Me.Text = "Job Request"
        Me.Controls.SetChildIndex(Me.Request, 0)
        Me.Controls.SetChildIndex(Me.chkService, 0)
        Me.Controls.SetChildIndex(Me.chkMot, 0)
        Me.Controls.SetChildIndex(Me.btnAddJob, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.lblDiagnosis, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Request As Windows.Forms.TextBox
    Friend WithEvents chkMot As Windows.Forms.CheckBox
    Friend WithEvents chkService As Windows.Forms.CheckBox
    Friend WithEvents btnAddJob As DorleVo.DmsButton
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents lblDiagnosis As DorleVo.DmsLabel
End Class
