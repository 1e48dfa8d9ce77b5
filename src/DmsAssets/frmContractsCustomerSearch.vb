''' <summary>
''' Runs a customer search into the report grid; depending on the mode, a picked row either opens
''' the customer editor or is read into the Customer record, after which the form closes with OK so
''' the caller can read the name, address and account properties.
''' </summary>
Public Class frmContractsCustomerSearch
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' When True, picking a row opens the editor instead of returning that row.
    ''' </summary>
    Private _Edit As Boolean
    Public Sub New(ByVal Edit As Boolean)
        MyBase.New()
        InitializeComponent()
        _Edit = Edit
    End Sub
    Dim _CustomerId As String
    Public ReadOnly Property CustomerId() As String
        Get
            Return _CustomerId
        End Get
    End Property
    Public ReadOnly Property CustomerName() As String
        Get
            Return dms.data("Customer", 2)
        End Get
    End Property
    Public ReadOnly Property CustomerAddress() As String
        Get
            Return dms.data("Customer", 3)
        End Get
    End Property
    Public ReadOnly Property CustomerAccountNo() As String
        Get
            Return dms.data("Customer", 10)
        End Get
    End Property

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        btnNew.Enabled = True
        dms.data("SearchKey", 2) = " "
        DmsReport1.PopulateCallAsync("WIN.CONTRACTS.CUSTOMER.SEARCH", dms.record("SearchKey"), False)
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        _CustomerId = "New"
        EditCustomer()
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        _CustomerId = DmsReport1.Item(RowNo, 0)
        If _Edit Then
            EditCustomer()
            Exit Sub
        End If
        ' Field 1 of tmp carries the picked id to the read program, whose result replaces the
        ' Customer record that the properties read.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = Me._CustomerId
        dms.CreateRecordOnly("Customer")
        dms.record("Customer") = dms.CallProg("WIN.CONTRACTS.CUSTOMER.READ", dms.record("tmp"))
        DialogResult = Windows.Forms.DialogResult.OK
        Close()

    End Sub
    Sub EditCustomer()
        Dim DMF As Form : DMF = New frmContractsCustomerView(_CustomerId)
        DMF.ShowDialog()
        ' The search form closes only when the editor reports OK; otherwise the user stays in the
        ' search.
        If DMF.DialogResult = DialogResult.OK Then Me.Close()
        DMF.Dispose()
    End Sub
End Class
