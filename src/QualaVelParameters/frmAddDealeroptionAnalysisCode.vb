''' <summary>
''' Dialog that appends one analysis code pair, taken from fields 1 and 2 of the "tmp" record, to a
''' nominal table record under PROFILE.TABLES. The constructor's preConfig flag chooses the
''' preconfig table or the dealer table. OK validates the input, locks and loads the table, appends
''' the pair, writes the record, then closes with OK. Cancel closes with Cancel and writes nothing.
''' Errors are logged and shown, and the dialog stays open.
''' </summary>
Public Class frmAddDealeroptionAnalysisCode
    Inherits TalvoTia.frmDmsBase
    Private _preConfig As Boolean = False
    Public Sub New(ByVal preConfig As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _preConfig = preConfig
    End Sub
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        Try
            Cursor = System.Windows.Forms.Cursors.WaitCursor
            'check that both fields are filled.
            If dms.get_data("tmp", 1, 0, 0) = "" Or dms.get_data("tmp", 2, 0, 0) = "" Then
                ' The cursor is reset here because this early exit skips the reset further down.
                Cursor = System.Windows.Forms.Cursors.Default
                DorleVo.clsDmsData.DmsMsgbox("Must have both fields entered", MsgBoxStyle.Exclamation, "Accessory Analysis Code")
                Exit Sub
            End If

            If _preConfig Then
                ' Loads the chosen table into the "Option" buffer with a lock requested before its
                ' entries are counted.
                dms.createrecord("Option", "PROFILE.TABLES", "PRECONFIG.OPTION.NOMINAL.TABLE", DorleVo.clsDmsData.ReadAction.Lock)
            Else
                dms.createrecord("Option", "PROFILE.TABLES", "DEALER.OPTION.NOMINAL.TABLE", DorleVo.clsDmsData.ReadAction.Lock)
            End If

            ' The new entry goes one past the current count of field 1, so 4 existing codes give
            ' position 5. Both fields are written at that same position, which keeps each code
            ' paired with its second value.
            Dim NewRecPos As Integer = dms.get_Dcount("Option", 1, 0) + 1
            dms.set_data("Option", 1, NewRecPos, 0, dms.get_data("tmp", 1, 0, 0))
            dms.set_data("Option", 2, NewRecPos, 0, dms.get_data("tmp", 2, 0, 0))
            dms.WriteRecord("Option")

            ' Set before Close so the caller's ShowDialog sees OK and can tell that a record was
            ' written.
            Me.DialogResult = DialogResult.OK

            Cursor = System.Windows.Forms.Cursors.Default
            Me.Close()
        Catch ex As Exception
            ' DialogResult is left unset on failure, so the dialog stays open and the user can
            ' retry.
            WriteDiagnostics("QualaVelParameters.frmAddDealeroptionAnalysisCode.btnOk_Click - Error: " & ex.Message, Nothing)
            Cursor = System.Windows.Forms.Cursors.Default
            DorleVo.clsDmsData.DmsMsgbox("Unable to save the analysis code: " & ex.Message, MsgBoxStyle.Exclamation, "Accessory Analysis Code")
        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmAddDealeroptionAnalysisCode.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
End Class
