''' <summary>
''' Lets the user pick a supplier from an account list: choosing an account closes the form, after
''' which the caller can read SupplierName from the list's description.
''' </summary>
Public Class frmChooseSupplier
    Inherits TalvoTia.frmDMSBase

    Private Sub frmChooseSupplier_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected
        Try
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("QualaVel.frmChooseSupplier.DmsAccountList1_AccountSelected() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property SupplierName() As String
        Get
            Return DmsAccountList1.Description
        End Get
    End Property

    Public Property SupplierAccount() As String
        Get
            ' Reads field 1 of the form's "Supplier" record rather than the account list.
            Return dms.data("Supplier", 1, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.data("Supplier", 1, 0, 0) = Value
        End Set
    End Property

End Class
