''' <summary>
''' The telephone stage of the contact methods (FrmContactMethods.SendTelephone). It lists the
''' ticked items (ListOfIds: the customer.vehicle ids of the Telephone tab) with the customer's
''' name and numbers, read as Customer reads them (CUSTOMERS, or CUSTOMERS.BUSINESS when the
''' surname is empty). Opening a row shows the customer to make the call and record the contact,
''' as the tab's rows do. The items ticked as called go on to their next stage through
''' WIN.ADVANCE.MIMETO.V2 (field 3 "A"), as the tab's Advance button sends them.
''' </summary>
Public Class frmMIMETOTelephoneCalls
    Inherits TalvoTia.frmDmsBase

    Public ListOfIds As New List(Of String)
    Private WithEvents lvwCalls As New ListView With {.Dock = DockStyle.Fill, .View = View.Details,
        .CheckBoxes = True, .FullRowSelect = True}
    Private ReadOnly pnlButtons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36,
        .FlowDirection = FlowDirection.RightToLeft}
    Private WithEvents btnClose As New Button With {.Text = "Close"}
    Private WithEvents btnAdvance As New Button With {.Text = "Advance Called", .Width = 110}

    Public Sub New()
        Text = "Telephone Calls"
        ClientSize = New Size(800, 500)
        StartPosition = FormStartPosition.CenterParent
        lvwCalls.Columns.Add("Id", 90)
        lvwCalls.Columns.Add("Customer", 260)
        lvwCalls.Columns.Add("Telephone", 180)
        lvwCalls.Columns.Add("Mobile", 140)
        pnlButtons.Controls.AddRange(New Control() {btnClose, btnAdvance})
        Controls.Add(lvwCalls)
        Controls.Add(pnlButtons)
        CancelButton = btnClose
    End Sub

    Private Sub frmMIMETOTelephoneCalls_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            For Each id As String In ListOfIds
                Dim mainId As String = If(id.StartsWith("VL"), id, id.Split("."c)(0))
                Dim rec As String = "Customer"
                dms.createrecord(rec, "CUSTOMERS", mainId)
                Dim name As String = dms.data(rec, 1, 1, 0) & " " & dms.data(rec, 1, 2, 0) & " " & dms.data(rec, 1, 3, 0)
                If dms.data(rec, 1, 3, 0) = "" Then
                    rec = "Business"
                    dms.createrecord(rec, "CUSTOMERS.BUSINESS", mainId)
                    name = dms.data(rec, 1, 0, 0)
                End If
                lvwCalls.Items.Add(New ListViewItem(New String() {id, StrConv(Trim(name), VbStrConv.ProperCase),
                    Trim(dms.data(rec, 4, 1, 1) & " " & dms.data(rec, 4, 1, 2)), dms.data(rec, 4, 5, 1)}))
            Next
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMIMETOTelephoneCalls.Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub lvwCalls_ItemActivate(sender As Object, e As EventArgs) Handles lvwCalls.ItemActivate
        Dim customerForm As New Customer
        customerForm.CustomerId = lvwCalls.SelectedItems(0).Text
        customerForm.DisplayCustomerDialog()
    End Sub

    Private Sub btnAdvance_Click(sender As Object, e As EventArgs) Handles btnAdvance.Click
        Try
            If lvwCalls.CheckedItems.Count = 0 Then Exit Sub
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 1) = dmsuser.BranchNo
            dms.data("tmp", 1, 2) = dmsuser.StaffNo
            dms.data("tmp", 1, 3) = "A"
            For Each item As ListViewItem In lvwCalls.CheckedItems
                dms.data("tmp", 2, -1) = item.Text
            Next
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.ADVANCE.MIMETO.V2", dms.record("tmp"))
            If dms.data("Result", 1, 0) = "OK" Then
                For Each item As ListViewItem In lvwCalls.CheckedItems.Cast(Of ListViewItem).ToList()
                    item.Remove()
                Next
            Else
                clsDmsData.DmsMsgbox("There was some problem. Please contact Help Desk.", MsgBoxStyle.OkOnly, "Error Advance Records")
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMIMETOTelephoneCalls.btnAdvance_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
