' Loads the V12 stock-funding parameter record for the user's branch and fills the report by
' calling a server routine with the branch number. Any edit in the five text boxes writes that
' record back at once. Selecting a report row prompts for a plan code, sends it with the row
' number, then reloads the report.
Imports TalvoTia
Public Class frmV12FinanceSetup

    Private Sub DmsLabel3_Click(sender As Object, e As EventArgs) Handles DmsLabel3.Click

    End Sub

    Private Sub frmV12FinanceSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The key ends with the branch number, so each branch reads and writes its own parameters.
        dms.createrecord("V12", "PARAMETERS", "STOCK.FUNDING.V12." & dmsuser.BranchNo)
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
        DmsReport1.PopulateCallAsync("WIN.V12.FINANCE.POPULATE", dms.record("tmp"))
    End Sub

    Private Sub Update()
        dms.WriteRecord("V12")
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated, DmsTextBox2.DmsUpdated, DmsTextBox3.DmsUpdated, DmsTextBox4.DmsUpdated, DmsTextBox5.DmsUpdated
        Update()
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub

    Private Sub DmsReport1_Load(sender As Object, e As EventArgs) Handles DmsReport1.Load

    End Sub

    Private Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2
        Dim plan_code As String = dms.InputBox("Plan Code", "Enter Plan Code for " & Me.DmsReport1.cell(rowNo, 1), Me.DmsReport1.cell(rowNo, 2))
        dms.CreateRecordOnly("tmp")
        ' The row index is sent plus one, so row 0 goes out as 1.
        dms.data("tmp", 1, 0, 0) = rowNo + 1
        dms.data("tmp", 2, 0, 0) = plan_code
        dms.CallProg("WIN.V12.SETUP.PLAN.CODE", dms.record("tmp"))
        ' The "tmp" record is rebuilt with only the branch number, so the plan-code fields are not
        ' passed to the populate routine.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
        DmsReport1.PopulateCallAsync("WIN.V12.FINANCE.POPULATE", dms.record("tmp"))
    End Sub
End Class
