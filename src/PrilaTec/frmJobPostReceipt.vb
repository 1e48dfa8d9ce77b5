' Posts a receipt for a job: the constructor seeds a Data record with the job number, date and
' staff number, and Post runs ProcessTransaction. If field 5 is "1" and field 2 is nonzero, a card
' charge is awaited first, and its reference is kept in field 8. The record then goes to
' WIN.WORKS.PART.PAYMENT and the form closes.
Imports DorleVo
Imports TalvoTia.frmDmsBase
Imports DevExpress.XtraEditors

Public Class frmJobPostReceipt
    Sub New(ByVal JobNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Data")
        dms.data("Data", 1) = JobNo
        dms.data("Data", 6) = clsDmsData.Date
        dms.data("Data", 7) = dmsuser.StaffNo
    End Sub

    Private Sub btnPost_Click(sender As Object, e As EventArgs) Handles btnPost.Click
        Try
            ProcessTransaction()
        Catch ex As Exception
            btnCancel.Enabled = True
            WriteDiagnostics("frmJobPostReceipt.vb_btnPost_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Async Sub ProcessTransaction()
        Try

        If dms.data("Data", 5) = "1" And dms.dataNumeric("Data", 2) <> 0 Then 'Credit Card

            Dim result As Object
            ' Both buttons stay disabled while the awaited charge runs, so the form cannot close
            ' or post twice.
            btnCancel.Enabled = False
            btnPost.Enabled = False
            result = Await New CardPayment(dmsuser.BranchNo).ProcessCreditCardTransaction(dms.data("Data", 2))
            If result(0) Then
                dms.data("Data", 8) = result(1)
            ElseIf Not (result(1) = "NoSetUp") Then
                clsDmsData.DmsMsgbox("Card payments error: " & result(1), MsgBoxStyle.OkOnly, Nothing)
                btnCancel.Enabled = True
                btnPost.Enabled = True
                Exit Sub
            End If
        End If

        dms.CreateRecordOnly("Result")
        dms.record("Result") = dms.CallProg("WIN.WORKS.PART.PAYMENT", dms.record("Data"))
        ' A "0" in field 1 of the result marks failure, and field 2 holds the message.
        If dms.data("Result", 1) = "0" Then
            clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.OkOnly, Nothing)
            Me.Close()
        End If
        btnCancel.Enabled = True
        Me.Close()
        Catch ex As Exception
            btnCancel.Enabled = True
            ' Post stays off once the card has been charged (field 8 holds its reference).
            btnPost.Enabled = dms.data("Data", 8) = ""
            WriteDiagnostics("frmJobPostReceipt.vb_ProcessTransaction - Error: " & ex.Message, Nothing)
        End Try

    End Sub

End Class
