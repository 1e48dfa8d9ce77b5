' Creates a partial invoice for one job. On load, a report call fetches the job's uninvoiced
' labour hours and total, and these pre-fill the "Invoice" record. Picking lookup value "3" loads
' a branch default account and shows the account picker. The invoice button checks the entered
' amounts against the loaded values, calls the partial-invoice program and opens the returned
' document.
Imports DorleVo.DmsLookup
Imports DorleVo.DmsAccountList

Public Class frmCreatePartialInvoice
    ''' <summary>
    ''' Job number from the constructor; written to field 1 of both the "Job" and "Invoice" records.
    ''' </summary>
    Private _jobno
    ''' <summary>
    ''' Caps set on load from report rows 9 and 12, then compared against the entered amounts.
    ''' </summary>
    Private _LabourHrsUnInv
    Private _TotalUnInv
    Public Sub New(jobNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        _jobno = jobNo

    End Sub
    Private Sub GroupControl1_Paint(sender As Object, e As PaintEventArgs) Handles GroupControl1.Paint

    End Sub

    Private Sub DmsLabel1_Click(sender As Object, e As EventArgs) Handles DmsLabel1.Click

    End Sub

    Private Sub btnInvoice_Click(sender As Object, e As EventArgs) Handles btnInvoice.Click

        ' Exceeding either cap only asks for confirmation, e.g. 12 hours entered against a cap of
        ' 10; answering No aborts.
        If Val(dms.get_datamr2("Invoice", 4, 0, 0)) > Val(_LabourHrsUnInv) Or Val(dms.get_datamr2("Invoice", 5, 0, 0)) > Val(_TotalUnInv) Then
            If DorleVo.clsDmsData.DmsMsgbox("The totals entered are greater than the amounts needed. Continue?", MsgBoxStyle.YesNo, "Totals Greater Than Cap!") = MsgBoxResult.No Then
                Exit Sub
            End If
        End If

        ' An account is required only while the picker is visible, that is after the lookup chose
        ' "3".
        If DmsAccountList1.Visible And dms.get_data("Invoice", 10, 0, 0) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Must Select Account No!", MsgBoxStyle.Exclamation, "No Account No Selected!")
            Exit Sub
        End If

        dms.set_data("Invoice", 1, 0, 0, _jobno)
        dms.set_data("Invoice", 7, 0, 0, dmsuser.StaffNo)
        dms.CreateRecordOnly("Result")
        ' The program's reply replaces "Result"; its field 2 is the document key opened next.
        dms.set_record("Result", dms.CallProg("WIN.WORKS.PARTIAL.INVOICE", dms.get_record("Invoice")))

        Dim objfunctions As New DmsObjects.Functions
        objfunctions.GetDocument("INVOICE", dms.get_data("Result", 2, 0, 0), True, CStr(dmsuser.BranchNo), False, 5, 1, True)
        Me.Close()
    End Sub

    Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected

    End Sub

    Private Async Sub frmCreatePartialInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("Job")
        dms.set_data("Job", 1, 0, 0, _jobno)
        ' The caps and pre-filled amounts are set only after this awaited call returns.
        Await DmsReport1.PopulateCallAsync("WIN.WORKS.PARTIAL.INVOICE.INFO", dms.get_record("Job"))
        _LabourHrsUnInv = Convert.ToString(DmsReport1.Columns("Value", 9).Value)
        _TotalUnInv = Convert.ToString(DmsReport1.Columns("Value", 12).Value)

        dms.set_datamr2("Invoice", 4, 0, 0, CStr(_LabourHrsUnInv))
        dms.set_datamr2("Invoice", 5, 0, 0, CStr(_TotalUnInv))

    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        ' Other values hide the picker but leave any account already in field 10 unchanged.
        If dms.get_data("Invoice", 9) = "3" Then
            dms.createrecord("DefaultAccount", "PARAMETERS", "PARTIAL.INVOICE.DEFAULT.INTERNAL.ACCOUNT." & dmsuser.BranchNo)
            dms.set_data("Invoice", 10, 0, 0, dms.get_data("DefaultAccount", 1))
            lblAccountNo.Visible = True
            DmsAccountList1.Visible = True
        Else
            lblAccountNo.Visible = False
            DmsAccountList1.Visible = False
        End If
    End Sub
End Class
