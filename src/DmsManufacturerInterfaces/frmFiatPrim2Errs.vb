''' <summary>
''' Clicking the button puts the user's branch number in the "Data" record and passes that record to
''' the report control's named call, logging any exception.
''' </summary>
Public Class frmFiatPrim2Errs
    Inherits TalvoTia.frmDmsBase


    Private Sub frmFiatPrim2Errs_Load(sender As Object, e As EventArgs) Handles MyBase.Load


    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click


        Try


            ' This must run before the next line, which reads the same "Data" record for the
            ' report call.
            Call dms.set_data("Data", 1, 0, 0, dmsuser.BranchNo)

            Call DmsReport1.PopulateCallAsync("WIN.FGA.DISPLAY.PRIMERR", dms.get_record("Data"), False)

        Catch ex As Exception
            Call WriteDiagnostics("frmFiatPrim2Errs_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
