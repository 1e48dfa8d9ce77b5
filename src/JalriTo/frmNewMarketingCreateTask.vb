''' <summary>
''' Builds a "Data" record holding the list number, the current user's branch and staff numbers and
''' a fixed "5", lets the user add salesmen one at a time, and on confirm passes that record to the
''' WIN.MAILSHOT.CREATE.ACTIVITY program. The record is created in the Load handler, so the add and
''' confirm handlers depend on Load having run first. Salesman codes go into field 6 of the record,
''' while their names are shown in a one-column table.
''' </summary>
Public Class frmNewMarketingCreateTask

    Private _ListNo As String

    Public Sub New(ListNo As String)
        MyBase.New()
        InitializeComponent()
        _ListNo = ListNo
    End Sub

    Private Sub frmNewMarketingCreateTask_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try

            dms.CreateRecordOnly("Data")
            dms.data("Data", 1, 0, 0) = _ListNo
            dms.data("Data", 2, 0, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            dms.data("Data", 3, 0, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            dms.data("Data", 4, 0, 0) = "5"

            With DmsTable1
                .ClearTable()
                .Cols = 1
                .ColHeaderDesc(1) = "Name"
                .ColWidth("1") = 100
                .resizeTable()
            End With

        Catch lException As Exception

            WriteDiagnostics("JalriTo.frmNewMarketingCreateTask.frmNewMarketingCreateTask_Load - Error: " & lException.Message, Nothing)

        End Try
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try

            Dim lSelectSalesman As New frmMarketingSelectSalesman
            Call lSelectSalesman.ShowDialog()

            If lSelectSalesman.Salesman <> "" Then
                ' Only a non-empty code is stored, so cancelling the selection dialog adds nothing
                ' to the record or to the table.
                dms.data("Data", 6, -1, 0) = lSelectSalesman.Salesman
                DmsTable1.AddRow({lSelectSalesman.SalesmanName}, False, False)
            End If

            ' The dialog is disposed only after its values are read, because a form shown with
            ' ShowDialog is not disposed when it closes.
            lSelectSalesman.Dispose()
            lSelectSalesman = Nothing

        Catch lException As Exception

            WriteDiagnostics("JalriTo.frmNewMarketingCreateTask.btnAdd_Click - Error: " & lException.Message, Nothing)

        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try

            Me.Close()

        Catch lException As Exception

            WriteDiagnostics("JalriTo.frmNewMarketingCreateTask.btnCancel_Click - Error: " & lException.Message, Nothing)

        End Try
    End Sub

    Private Sub btnConfirm_Click(sender As Object, e As EventArgs) Handles btnConfirm.Click
        Try

            ' The form closes only if this call does not throw; on an error, the message is logged
            ' and the form stays open.
            dms.CallProg("WIN.MAILSHOT.CREATE.ACTIVITY", dms.Record("Data"))

            Me.Close()

        Catch lException As Exception

            WriteDiagnostics("JalriTo.frmNewMarketingCreateTask.btnConfirm_Click - Error: " & lException.Message, Nothing)

        End Try
    End Sub

End Class
