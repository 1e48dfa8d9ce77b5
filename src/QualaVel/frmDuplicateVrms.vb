' Shows the rows the WIN.CHECKVRM call returns for RegNo and lets the user pick one or close
' without choosing. RegNo must be set before the form loads. StockNo and Discontinue are filled in
' as the form closes, so callers read them afterwards.
Imports System.ComponentModel

Public Class frmDuplicateVrms
    Public RegNo As String = String.Empty
    Public Discontinue As Boolean = False
    Public StockNo As String = String.Empty

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub FrmDuplicateVrms_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Try
            ' This runs on every close, whichever path closed the form, so Discontinue follows the
            ' tick box even when no row was picked.
            Discontinue = DmsCheckBox1.Checked
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmDuplicateVrms.frmDuplicateVrms_Closing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    'This closes the form setting the return value to nothing.
    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            StockNo = ""
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmDuplicateVrms.DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    'This closes the form setting the return value to the row selected. 
    Private Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2
        Try
            ' Joins column 0 of the chosen row to the user's branch number, so row value ABC with
            ' branch 3 gives ABC.3.
            StockNo = DmsReport1(rowNo, 0) & "." & dmsuser.BranchNo.ToString()
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmDuplicateVrms.DmsReport1_RowClicked - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Sub FrmDuplicateVrms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("args")
            ' Field 1 holds the registration and field 2 the literal "report". Together they form
            ' the call's argument record.
            dms.set_data("args", 1, 0, 0, RegNo)
            dms.set_data("args", 2, 0, 0, "report")
            Await DmsReport1.PopulateCallAsync("WIN.CHECKVRM", dms.record("args"), False)
            DmsCheckBox1.Checked = False
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmDuplicateVrms.frmDuplicateVrms_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
