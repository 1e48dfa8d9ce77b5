''' <summary>
''' A dialog for picking an account number of the ledger type passed to the constructor. The
''' constructor creates the "Sl" record and sets the account list's type. OK returns DialogResult.OK
''' only when field 1 of "Sl" is non-empty. AccountNumber reads that same field, so a caller that
''' gets OK always reads a non-empty value.
''' </summary>
Public Class frmChooseAccountNo
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Members after SalesLedger count up by one, so the values run from 1 to 5 (for example,
    ''' SlLease = 5).
    ''' </summary>
    Enum Acctype
        SalesLedger = 1
        PurchaseLedger
        SlInsurance
        SlInternal
        SlLease
    End Enum

    Public Sub New(ByVal AccountType As Acctype)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Sl")
        DmsAccountList1.Type = AccountType
    End Sub

    Private Sub frmChooseAccountNo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' An empty field turns OK into Cancel, so nothing is returned as chosen.
            If dms.data("Sl", 1, 0, 0) = "" Then
                DialogResult = Windows.Forms.DialogResult.Cancel
            Else
                DialogResult = Windows.Forms.DialogResult.OK
            End If
            Close()
        Catch ex As Exception
            Me.WriteDiagnostics("btnOk_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            DialogResult = Windows.Forms.DialogResult.Cancel
            Close()
        Catch ex As Exception
            Me.WriteDiagnostics("btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' This reads the field that btnOk_Click tests.
    ''' </summary>
    Public ReadOnly Property AccountNumber() As String
        Get
            Return dms.data("Sl", 1, 0, 0)
        End Get
    End Property
End Class
