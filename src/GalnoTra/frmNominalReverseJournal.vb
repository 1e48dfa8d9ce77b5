''' <summary>
''' Lets the user enter one of two references, passes the "Ref" record to the "WIN.NL.REVERSE.BATCH"
''' program and exposes the returned "Result" record through Journal. Filling either text box blanks
''' the other, so only one reference is set. Clicking Reverse always closes the form.
''' </summary>
Public Class frmNominalReverseJournal
    Inherits TalvoTia.frmDmsBase

    Public ReadOnly Property Journal As String
        Get
            ' Only holds a value once btnReverse has created the "Result" record.
            Return dms.record("Result").StringVal
        End Get
    End Property

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        If dms.data("Ref", 1) <> "" Then
            dms.data("Ref", 2) = ""
        End If
    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        If dms.data("Ref", 2) <> "" Then
            dms.data("Ref", 1) = ""
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnReverse_Click(sender As Object, e As EventArgs) Handles btnReverse.Click
        Try
            ' Exit Sub still runs the Finally block, so the form closes even with no reference.
            If dms.data("Ref", 1) = "" And dms.data("Ref", 2) = "" Then
                Exit Sub
            End If
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.NL.REVERSE.BATCH", dms.record("Ref"))
            ' A "0" in field 1 marks failure, with field 2 holding the message shown.
            If dms.data("Result", 1) = "0" Then
                DorleVo.clsDmsData.DmsMsgbox("Error : " & dms.data("Result", 2), MsgBoxStyle.OkOnly, Nothing)
            Else
                dms.data("Result", 7) = TalvoTia.frmDmsBase.dmsuser.StaffNo
                dms.data("Result", 8) = TalvoTia.frmDmsBase.dmsuser.BranchNo
            End If
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalReverseJournal.btnReverse_Click() - Error: " & ex.Message, Nothing)
        Finally
            Me.Close()
        End Try
    End Sub

End Class
