<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsNewFileLibrary
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DmsNewFileLibrary))
        Me.FileListC = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.AddButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ScannButton = New DevExpress.XtraEditors.SimpleButton()
        Me.DeleteButton = New DevExpress.XtraEditors.SimpleButton()
        Me.DescriptionBox = New System.Windows.Forms.TextBox()
        Me.btnUpload = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'FileListC
        '
        Me.FileListC.AllowDrop = True
        Me.FileListC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FileListC.BackColor = System.Drawing.SystemColors.Window
        Me.FileListC.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.FileListC.FullRowSelect = True
        Me.FileListC.GridLines = True
        Me.FileListC.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.FileListC.Location = New System.Drawing.Point(4, 4)
        Me.FileListC.Margin = New System.Windows.Forms.Padding(4)
        Me.FileListC.MultiSelect = False
        Me.FileListC.Name = "FileListC"
        Me.FileListC.Size = New System.Drawing.Size(313, 131)
        Me.FileListC.TabIndex = 0
        Me.FileListC.UseCompatibleStateImageBehavior = False
        Me.FileListC.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Type"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Description"
        Me.ColumnHeader2.Width = 172
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "path"
        Me.ColumnHeader3.Width = 0
        '
        'AddButton
        '
        Me.AddButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.AddButton.ImageOptions.Image = CType(resources.GetObject("AddButton.ImageOptions.Image"), System.Drawing.Image)
        Me.AddButton.Location = New System.Drawing.Point(4, 167)
        Me.AddButton.Margin = New System.Windows.Forms.Padding(4)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(84, 28)
        Me.AddButton.TabIndex = 1
        Me.AddButton.Text = "Add"
        '
        'ScannButton
        '
        Me.ScannButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ScannButton.ImageOptions.Image = CType(resources.GetObject("ScannButton.ImageOptions.Image"), System.Drawing.Image)
        Me.ScannButton.Location = New System.Drawing.Point(124, 167)
        Me.ScannButton.Margin = New System.Windows.Forms.Padding(4)
        Me.ScannButton.Name = "ScannButton"
        Me.ScannButton.Size = New System.Drawing.Size(84, 28)
        Me.ScannButton.TabIndex = 2
        Me.ScannButton.Text = "Scan"
        '
        'DeleteButton
        '
        Me.DeleteButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DeleteButton.ImageOptions.Image = CType(resources.GetObject("DeleteButton.ImageOptions.Image"), System.Drawing.Image)
        Me.DeleteButton.Location = New System.Drawing.Point(235, 167)
        Me.DeleteButton.Margin = New System.Windows.Forms.Padding(4)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(84, 28)
        Me.DeleteButton.TabIndex = 3
        Me.DeleteButton.Text = "Delete"
        '
        'DescriptionBox
        '
        Me.DescriptionBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DescriptionBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionBox.Location = New System.Drawing.Point(4, 166)
        Me.DescriptionBox.Margin = New System.Windows.Forms.Padding(4)
        Me.DescriptionBox.Name = "DescriptionBox"
        Me.DescriptionBox.Size = New System.Drawing.Size(244, 29)
        Me.DescriptionBox.TabIndex = 4
        Me.DescriptionBox.Text = "Enter Description of File"
        Me.DescriptionBox.Visible = False
        '
        'btnUpload
        '
        Me.btnUpload.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpload.ImageOptions.Image = CType(resources.GetObject("btnUpload.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUpload.Location = New System.Drawing.Point(249, 166)
        Me.btnUpload.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUpload.Name = "btnUpload"
        Me.btnUpload.Size = New System.Drawing.Size(68, 28)
        Me.btnUpload.TabIndex = 5
        Me.btnUpload.Text = "Load"
        Me.btnUpload.Visible = False
        '
        'DmsNewFileLibrary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnUpload)
        Me.Controls.Add(Me.DescriptionBox)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.ScannButton)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.FileListC)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "DmsNewFileLibrary"
        Me.Size = New System.Drawing.Size(325, 202)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FileListC As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents AddButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ScannButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DeleteButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DescriptionBox As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents btnUpload As DevExpress.XtraEditors.SimpleButton

End Class
