' Reads one line's payroll codes through a named server program when the form is built, and writes
' that record back when Close is clicked. Cancel closes without writing anything.
#Region "Using"
Imports Navigator.Core.Common
Imports TalvoTia.frmDmsBase
 
#End Region

Public Class frmAttendanceUpdatePayrollCode

    Public Sub New(LineNo As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.


        dms.CreateRecordOnly("Data")
        dms.CreateRecordOnly("tmp")

        dms.data("tmp", 1) = LineNo + 1

        dms.record("Data") = dms.CallProg("WIN.ATTENDANCE.PAYROLL.CODES.READ", dms.record("tmp"))

    End Sub

    Private Sub frmAttendanceUpdatePayrollCode_Load(sender As Object, e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click


        dms.CreateRecordOnly("Result")

        ' The line number kept in tmp goes into field 3 of Data, so the write call carries the
        ' line it belongs to.
        dms.data("Data", 3) = dms.data("tmp", 1)

        dms.record("Result") = dms.CallProg("WIN.ATTENDANCE.PAYROLL.CODES.WRITE", dms.record("Data"))

        Me.Close()

    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click

        Me.Close()

    End Sub
End Class
