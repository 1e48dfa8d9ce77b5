''' <summary>
''' A dialog for editing a sale and a cost value. The caller sets _editSale, _editCost and
''' _editCostName before showing it, and Load copies the two values into the "edits" data. OK reads
''' them back into the same fields, while Cancel sets iscancled to True and leaves the fields
''' untouched, so callers should check iscancled before using them.
''' </summary>
Public Class frmQualaVelEditCosts
    Inherits TalvoTia.frmDmsBase
    Public _editCost As String
    Public _editSale As String
    Public _editCostName As String
    Public iscancled As Boolean
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            iscancled = True
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmQualaVelEditCosts.btnCancel_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            iscancled = False
            ' Index 1 holds the sale and index 2 the cost, which are the same slots Load fills.
            _editSale = dms.get_data("edits", 1, 0, 0)
            _editCost = dms.get_data("edits", 2, 0, 0)
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmQualaVelEditCosts.btnOk_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmQualaVelEditCosts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.set_datamr2("edits", 1, 0, 0, _editSale)
            dms.set_datamr2("edits", 2, 0, 0, _editCost)
            Me.Text = "Edit Cost  : " & _editCostName
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmQualaVelEditCosts.Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
