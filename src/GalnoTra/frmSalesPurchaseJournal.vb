' Collects and posts a sales-ledger-to-purchase-ledger journal. The Post handler checks that the
' five entered Journal fields are non-empty, stamps the branch and staff numbers into fields 6 and
' 7, then passes the whole Journal record to a server program and keeps its reply in a Result
' record. The form closes after each posting attempt, but not when a check fails; Cancel just
' closes.
Imports DorleVo.clsDmsData

Public Class frmSalesPurchaseJournal

    Private Sub frmSalesPurchaseJournal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Journal fields 1 to 5 match each control's Amc: date, reference, sales account, purchase
    ''' account, amount. Fields 6 and 7 are filled in code.
    ''' </summary>
    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        Try

            ' Checks run in field order and stop at the first empty field, so the user sees one
            ' message at a time and the form stays open for correction.
            If dms.data("Journal", 1) = "" Then
                DmsMsgbox("No Date Entered!", MsgBoxStyle.Exclamation, "SL > PL Journal")
                Return
            End If
            If dms.data("Journal", 2) = "" Then
                DmsMsgbox("No Reference Entered!", MsgBoxStyle.Exclamation, "SL > PL Journal")
                Return
            End If
            If dms.data("Journal", 3) = "" Then
                DmsMsgbox("No Sales Ledger Account Entered!", MsgBoxStyle.Exclamation, "SL > PL Journal")
                Return
            End If
            If dms.data("Journal", 4) = "" Then
                DmsMsgbox("No Purchase Ledger Account Entered!", MsgBoxStyle.Exclamation, "SL > PL Journal")
                Return
            End If
            If dms.data("Journal", 5) = "" Then
                DmsMsgbox("No Amount Entered!", MsgBoxStyle.Exclamation, "SL > PL Journal")
                Return
            End If

            Dim retval As String
            ' Fields 6 and 7 are written only after every check passes.
            dms.data("Journal", 6) = CStr(dmsuser.BranchNo)
            dms.data("Journal", 7) = dmsuser.StaffNo
            'Post the journal
            dms.CreateRecordOnly("Result")
            ' The whole Journal record is passed to WIN.SL.PL.JOURNAL, and its returned string
            ' goes into the Result record created just before.
            retval = dms.CallProg("WIN.SL.PL.JOURNAL", dms.record("Journal"))
            dms.record("Result") = retval

        Catch ex As Exception
            ' Errors only go to diagnostics, and the user sees no message before the form closes.
            Me.WriteDiagnostics("GalnoTra.frmSalesPurchaseJournal.btnPost_Click() - Error: " & ex.Message, Nothing)
        End Try
        ' Reached both after a successful post and after a caught error.
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes without posting or writing fields 6 and 7.
        Me.Close()
    End Sub
End Class
