''' <summary>
''' Builds a bank record from the company number and the bank name passed to the constructor, then
''' sends it to a backend program that either adds or removes the bank. Each call runs
''' asynchronously, and its reply replaces the "BankRes" record. DialogResult is set to OK only
''' after a call succeeds, so the caller can tell whether anything changed.
''' </summary>
Public Class frmAddNewBank
    Dim BankName As String
    Dim BankNomCode As Integer

    Sub New(Optional ByVal bn As String = "", Optional ByVal bnc As Integer = 60)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        BankName = bn
        BankNomCode = bnc
    End Sub

    Private Sub frmAddNewBank_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'empty new bank record
        dms.CreateRecordOnly("NewBank")
        ' Field 1 holds the company number and field 2 the bank name; Delete later fills "BankRes"
        ' with the same layout.
        dms.data("NewBank", 1) = dmsuser.CompanyNo
        dms.data("NewBank", 2) = BankName
        ' With an empty name there is no bank to remove, so Delete stays disabled.
        If BankName = "" Then btnDelete.Enabled = False
    End Sub

    Private Async Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' Disabling the button during the await stops a second click from sending the record
            ' again while the call is pending.
            btnSave.Enabled = False
            dms.CreateRecordOnly("BankRes")
            ' The "NewBank" record is sent exactly as it was built at load.
            dms.record("BankRes") = Await dms.CallProgAsync("WIN.NOMINAL.ADD.NEW.BANK", dms.record("NewBank"))
            btnSave.Enabled = True
        Catch ex As Exception
            DorleVo.clsDmsData.DmsMsgbox("Error saving bank: " & ex.Message, MsgBoxStyle.Exclamation)
            btnSave.Enabled = True
            ' Returning here skips DialogResult and Close, so the form stays open and the user can
            ' retry.
            Return
        End Try
        ' Reached only after success, so the caller gets OK when the bank was saved.
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Async Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            btnDelete.Enabled = False
            dms.CreateRecordOnly("BankRes")
            ' Delete builds its request separately from "NewBank" and identifies the bank only by
            ' company number and name.
            dms.data("BankRes", 1) = dmsuser.CompanyNo
            dms.data("BankRes", 2) = BankName
            dms.record("BankRes") = Await dms.CallProgAsync("WIN.NOMINAL.REMOVE.BANK", dms.record("BankRes"))
            btnDelete.Enabled = True
        Catch ex As Exception
            DorleVo.clsDmsData.DmsMsgbox("Error deleting bank: " & ex.Message, MsgBoxStyle.Exclamation)
            btnDelete.Enabled = True
            Return
        End Try
        DialogResult = DialogResult.OK
        Close()
    End Sub
End Class
