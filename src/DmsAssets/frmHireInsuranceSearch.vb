''' <summary>
''' Lists a customer's hire insurance entries through an asynchronous report call and hands the
''' chosen row back to the caller. Clicking a row records its number and enables Select; selecting a
''' row or pressing Select closes with OK, and Cancel closes with Cancel. The caller then reads the
''' four properties, each of which indexes the report at the last recorded row.
''' </summary>
Public Class frmHireInsuranceSearch

    Private _Customer As String

    Public Sub New(ByVal Customer As String)
        InitializeComponent()
        _Customer = Customer
    End Sub
    Private Sub frmHireInsuranceSearch_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The customer goes into the first field of a scratch record named tmp, and that record is
        ' the argument of the report call.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = _Customer
        DmsReport1.PopulateCallAsync("WIN.HIRE.INSURANCE.LIST", dms.record("tmp"), False)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        _CurrentRow = RowNo
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private _CurrentRow As Integer
    Private Sub DmsReport1_RowClicked(ByVal rowno As Integer) Handles DmsReport1.RowClicked
        _CurrentRow = rowno
        btnSelect.Enabled = True
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Public ReadOnly Property InsuranceCo() As String
        Get
            ' If no row was ever clicked or selected, _CurrentRow is still 0.
            Return DmsReport1(_CurrentRow, 2)
        End Get
    End Property

    Public ReadOnly Property InsuranceRef() As String
        Get
            Return DmsReport1(_CurrentRow, 1)
        End Get
    End Property

    Public ReadOnly Property InsurancePolicyNo() As String
        Get
            Return DmsReport1(_CurrentRow, 3)
        End Get
    End Property

    Public ReadOnly Property InsuranceExpiry() As String
        Get
            Return DmsReport1(_CurrentRow, 4)
        End Get
    End Property
End Class
