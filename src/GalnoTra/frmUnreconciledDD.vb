Public Class frmUnreconciledDD

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub frmUnreconciledDD_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        PopulateReport()

    End Sub

    Private Async Sub PopulateReport()

        Try
            ' Branch goes in field 1 and staff in field 2 of the UnreconciledDD record before the
            ' report call.
            dms.CreateRecordOnly("UnreconciledDD")
            dms.data("UnreconciledDD", 1, 0, 0) = dmsuser.BranchNo
            dms.data("UnreconciledDD", 2, 0, 0) = dmsuser.StaffNo
            Await rptUnreconciled.PopulateCallAsync("WIN.SL.REPORT.UNRECONCILED.DD", dms.record("UnreconciledDD"), False)

        Catch ex As Exception
            ' Failures are logged and the user is told, since the grid may be empty or out of date.
            WriteDiagnostics(String.Concat("frmUnreconciledDD.PopulateReport - Error: ", ex.Message), Nothing)
            clsDmsData.DmsMsgbox("The unreconciled direct debit report could not be loaded.", MsgBoxStyle.Exclamation, Me.Text)
        End Try

    End Sub

End Class
