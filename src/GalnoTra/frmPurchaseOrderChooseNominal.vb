''' <summary>
''' Closes on Select and exposes the chosen nominal through two read-only properties: the code from
''' the "Code" field of dms.Data, and the description from the item list's text.
''' </summary>
Public Class frmPurchaseOrderChooseNominal

    Private Sub frmPurchaseOrderChooseNominal_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Me.Close()
    End Sub


#Region " Dradelor Code"

    Public ReadOnly Property NominalCode() As String
        Get
            ' Reads the current value of dms.Data at each call rather than a stored copy.
            Return dms.Data("Code")
        End Get
    End Property
    Public ReadOnly Property NominalDescription() As String
        Get
            ' Takes the description from the list control's displayed text, not from the data
            ' record.
            Return Me.DmsItemList1.Text
        End Get
    End Property


#End Region

End Class
