''' <summary>
''' Asks for one line of an expense purchase order: its description and its price. OK closes the
''' dialog with DialogResult.OK; the caller then reads Description and Price.
''' </summary>
Public Class frmPurchaseOrderAddLine
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Also the form's AcceptButton, so pressing Enter in either text box runs btnOk_Click.
    ''' </summary>
    Friend WithEvents btnOk As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.btnOk = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.SuspendLayout()
        Me.lblDescription.Location = New System.Drawing.Point(12, 15)
        Me.lblDescription.Size = New System.Drawing.Size(80, 20)
        Me.lblDescription.Text = "Description"
        Me.txtDescription.Location = New System.Drawing.Point(96, 12)
        Me.txtDescription.Size = New System.Drawing.Size(300, 20)
        Me.txtDescription.TabIndex = 0
        Me.lblPrice.Location = New System.Drawing.Point(12, 43)
        Me.lblPrice.Size = New System.Drawing.Size(80, 20)
        Me.lblPrice.Text = "Price"
        Me.txtPrice.Location = New System.Drawing.Point(96, 40)
        Me.txtPrice.Size = New System.Drawing.Size(100, 20)
        Me.txtPrice.TabIndex = 1
        Me.btnOk.Location = New System.Drawing.Point(252, 72)
        Me.btnOk.Size = New System.Drawing.Size(64, 23)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "OK"
        Me.btnCancel.Location = New System.Drawing.Point(332, 72)
        Me.btnCancel.Size = New System.Drawing.Size(64, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.AcceptButton = Me.btnOk
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(410, 108)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.lblPrice)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmPurchaseOrderAddLine"
        Me.Text = "Add Purchase Order Line"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Escape reaches here too because btnCancel is the CancelButton; on this result the caller
    ''' should ignore Description and Price.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Public ReadOnly Property Description() As String
        Get
            Return txtDescription.Text
        End Get
    End Property

    ''' <summary>
    ''' Returns the text as typed with no numeric check, so an empty or non-numeric entry reaches
    ''' the caller unchanged.
    ''' </summary>
    Public ReadOnly Property Price() As String
        Get
            Return txtPrice.Text
        End Get
    End Property

End Class
