''' <summary>
''' Shows one customer: on load it reads the customer named by the constructor's id into the shared
''' dms record "Customer". Save passes that record to the write program and closes with OK, while
''' Cancel closes without writing.
''' </summary>
Public Class frmContractsCustomerView

    Private _CustomerId As String

    Public Sub New(CustomerId As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        _CustomerId = CustomerId
    End Sub
    Private Sub frmContractsEditCustomer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("Customer")
        dms.CreateRecordOnly("CustomerId")
        dms.set_data("CustomerId", 1, 0, 0, _CustomerId)
        ' The "CustomerId" record built above is the read program's argument, and its result
        ' becomes the "Customer" record.
        dms.set_record("Customer", dms.CallProg("WIN.CONTRACTS.CUSTOMER.READ", dms.get_record("CustomerId")))
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        ' Sends whatever "Customer" holds at the time of the click.
        dms.CallProg("WIN.CONTRACTS.CUSTOMER.WRITE", dms.get_record("Customer"))
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
