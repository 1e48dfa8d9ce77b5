''' <summary>
''' Shows a deleted customer's record and can write it back with a few fields changed. The
''' constructor reads and locks the record under the "Customer" key, and OK, when the box is ticked,
''' edits that same record and sends it to WIN.CUSTOMER.WRITE.
''' </summary>
Public Class frmViewDeletedCustomer
    Dim _CusID
    Sub New(ByVal CusID As String)

        Me._CusID = CusID

        ' This call is required by the designer.
        InitializeComponent()
        ' The lock taken here stays held while the form is open and ends only in FormClosed.
        dms.createrecord("Customer", "CUSTOMERS", _CusID, DorleVo.clsDmsData.ReadAction.getandlock)
        Me.Text = "DELETED CUSTOMER: " & dms.get_data("Customer", 1, 1, 0) & " " & dms.get_data("Customer", 1, 2, 0) & " " & dms.get_data("Customer", 1, 3, 0)

    End Sub

    Private Sub OK_Click(sender As Object, e As EventArgs) Handles OK.Click
        If CHKUnd.Checked = True Then
            dms.set_data("Customer", 7, 1, 0, "0")
            dms.set_data("Customer", 7, 3, 2, dmsuser.StaffNo)
            dms.set_dataDate("Customer", 7, 3, 3, Today)
            dms.CreateRecordOnly("tmp")
            ' The write call gets one value: the ID, then the AM separator, then the whole edited
            ' record.
            dms.get_record("tmp").StringVal = _CusID & DorleVo.clsDmsData.AM & dms.get_record("Customer").StringVal
            dms.CallProg("WIN.CUSTOMER.WRITE", dms.get_record("tmp"))
        End If
        Me.Close()
    End Sub

    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub frmViewDeletedCustomer_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' However the form closes, the lock taken when it opened is given back.
        dms.ReleaseRecord("Customer")
    End Sub
End Class
