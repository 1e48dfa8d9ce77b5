''' <summary>
''' Lets the user pick a billing transaction setup row and appends its values as a new entry to the
''' customer record passed in as a string. The constructor stores that string as the "Customer"
''' record, and loading fills the grid asynchronously. Selecting a row copies its cells into an
''' "Update" record. Saving copies most Update fields into Customer fields 28 to 36 at one shared
''' new position, then closes with OK, so callers read the changed record back through Customer.
''' </summary>
Public Class frmJalriToTransactionAddOn
    Sub New(Customer As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Customer")
        dms.record("Customer").StringVal = Customer
    End Sub


    Public ReadOnly Property Customer() As String
        Get
            ' Returns the record as extended by Save, or as passed in after the other button
            ' cancels.
            Return dms.record("Customer").StringVal
        End Get
    End Property

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' New line goes one past the current count of Customer field 28. For example, 3 existing
        ' values put it at position 4.
        Dim Pos As Integer = dms.Dcount("Customer", 28, 0) + 1
        ' All nine writes use the same Pos so the values line up as one entry; Update fields 1, 2
        ' and 4 to 10 map in order onto Customer fields 28 to 36, and Update fields 3 and 11 are
        ' not copied.
        dms.data("Customer", 28, Pos, 0) = dms.data("Update", 1, 0, 0)
        dms.data("Customer", 29, Pos, 0) = dms.data("Update", 2, 0, 0)
        dms.data("Customer", 30, Pos, 0) = dms.data("Update", 4, 0, 0)
        dms.data("Customer", 31, Pos, 0) = dms.data("Update", 5, 0, 0)
        dms.data("Customer", 32, Pos, 0) = dms.data("Update", 6, 0, 0)
        dms.data("Customer", 33, Pos, 0) = dms.data("Update", 7, 0, 0)
        dms.data("Customer", 34, Pos, 0) = dms.data("Update", 8, 0, 0)
        dms.data("Customer", 35, Pos, 0) = dms.data("Update", 9, 0, 0)
        dms.data("Customer", 36, Pos, 0) = dms.data("Update", 10, 0, 0)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub frmJalriToTransactionAddOn_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Populate()

    End Sub

    Private Sub Populate()
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = "1"
        DmsReport1.PopulateCallAsync("WIN.DMS.BILLING.TRANSACTION.SETUP.LOAD", dms.record("tmp"), False)
    End Sub

    Private Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2
        dms.CreateRecordOnly("Update")
        dms.data("Update", 1, 0, 0) = DmsReport1(rowNo, 0)
        dms.data("Update", 2, 0, 0) = DmsReport1(rowNo, 1)
        ' The third grid column is stored as numeric 1 or 0 rather than as its raw cell value.
        If DmsReport1(rowNo, 2) Then
            dms.datanumeric("Update", 3, 0, 0) = 1
        Else
            dms.datanumeric("Update", 3, 0, 0) = 0
        End If
        dms.datamr2("Update", 4, 0, 0) = DmsReport1(rowNo, 3)
        dms.data("Update", 5, 0, 0) = DmsReport1(rowNo, 4)
        dms.datamr2("Update", 6, 0, 0) = DmsReport1(rowNo, 5)
        dms.data("Update", 7, 0, 0) = DmsReport1(rowNo, 6)
        dms.datamr2("Update", 8, 0, 0) = DmsReport1(rowNo, 7)
        dms.data("Update", 9, 0, 0) = DmsReport1(rowNo, 8)
        dms.datamr2("Update", 10, 0, 0) = DmsReport1(rowNo, 9)
        dms.data("Update", 11, 0, 0) = DmsReport1(rowNo, 10)
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
