' Lists stores in a report grid and returns the user's choice through read-only properties.
' Loading populates the grid through a temporary record. A single click enables the confirm
' button, while the second selection event or the button closes the form, after which the caller
' reads the properties.
Imports DorleVo.clsDmsData

Public Class frmAdyenSelectStore
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Stays 0 until a row event sets it, so the properties read row 0 if the form closes without a
    ''' selection.
    ''' </summary>
    Private _rowSelected As Integer

    Private Sub frmAdyenSelectStore_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.dms.CreateRecordOnly("tmp")
        Me.dms.data("tmp", 1, 0, 0) = "1"

        Me.DmsReport1.PopulateCallAsync("WIN.ADYEN.STORE.LIST", Me.dms.record("tmp"), False)
    End Sub

    Private Sub DmsReport1_RowClicked(rowno As Integer) Handles DmsReport1.RowClicked
        _rowSelected = rowno
        Me.DmsButton1.Enabled = True
    End Sub

    Private Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2
        _rowSelected = rowNo
        Me.Close()
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub

    Public ReadOnly Property StoreName As String
        Get
            ' The store name is read from column 1 of the chosen row; BalanceAccountId below reads
            ' column 3.
            Return Me.DmsReport1(_rowSelected, 1)
        End Get
    End Property

    Public ReadOnly Property BalanceAccountId As String
        Get
            Return Me.DmsReport1(_rowSelected, 3)
        End Get
    End Property
End Class
