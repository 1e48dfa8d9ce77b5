''' <summary>
''' Dialog that keeps WorkshopNo set to the "BranchNo" value from dms.data, read on load and again
''' whenever DmsLookup2 changes; the caller reads WorkshopNo after the dialog closes with OK or
''' Cancel.
''' </summary>
Public Class FrmAssignWorkshop
    Private _workshopNo As String
    Public Property WorkshopNo() As String
        Get
            Return _workshopNo
        End Get

        Set(ByVal value As String)
            _workshopNo = value
        End Set
    End Property

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        DialogResult = System.Windows.Forms.DialogResult.OK


    End Sub

    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged
        ' Re-reads after each lookup change, so WorkshopNo holds the store's value as of the
        ' latest change.
        WorkshopNo = dms.data("BranchNo", 1, 0, 0)
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel

    End Sub

    Private Sub FrmAssignWorkshop_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        WorkshopNo = dms.data("BranchNo", 1, 0, 0)

    End Sub
End Class
