''' <summary>
''' Modal dialog whose OK and Cancel buttons both just close it. Authoriser and Amount read and
''' write values through dms, and AuthoriserName returns DmsLookup1's LookupItemName.
''' </summary>
Public Class frmPurchaseOrderAuthorisationLevel

    Private Sub frmPurchaseOrderAuthorisationLevel_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.Close()

    End Sub
    Public Property Authoriser As String
        Get
            Return dms.get_data("Authoriser", 1, 0, 0)
        End Get
        Set(value As String)
            dms.set_data("Authoriser", 1, 0, 0, value)
        End Set
    End Property
    Public ReadOnly Property AuthoriserName As String
        Get
            Return DmsLookup1.LookupItemName
        End Get
    End Property
    Public Property Amount As String
        Get
            ' Amount uses get_datamr2/set_datamr2 on the same "Authoriser" key with index 2, while
            ' Authoriser uses get_data/set_data with index 1.
            Return dms.get_datamr2("Authoriser", 2, 0, 0)
        End Get
        Set(value As String)
            dms.set_datamr2("Authoriser", 2, 0, 0, value)
        End Set
    End Property

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged

    End Sub
End Class
