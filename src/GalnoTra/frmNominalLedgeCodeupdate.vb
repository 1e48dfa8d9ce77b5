''' <summary>
''' Edits one nominal code held in the "Nominal" record of dms. Each constructor creates that
''' record, puts a code (or "NEW") in field 1, and replaces the record with what
''' WIN.NOMINAL.CODE.LOAD returns. Load hides Delete when field 1 reads below 100. Update and Delete
''' both send the record to WIN.NOMINAL.CODE.SAVE, Delete after prefixing field 2 with "*". Both log
''' and show any error, and the form stays open.
''' </summary>
Public Class frmNominalLedgeCodeupdate


    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Nominal")
        dms.Data("Nominal", 1, 0, 0) = "NEW"
        dms.Record("Nominal") = dms.CallProg("WIN.NOMINAL.CODE.LOAD", dms.Record("Nominal"))
    End Sub

    Sub New(ByVal Code As String)


        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        dms.CreateRecordOnly("Nominal")
        dms.Data("Nominal", 1, 0, 0) = Code
        dms.Record("Nominal") = dms.CallProg("WIN.NOMINAL.CODE.LOAD", dms.Record("Nominal"))


    End Sub

    Private Sub frmNominalLedgeCodeupdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' A code of 42 hides Delete, while 150 leaves it visible.
            If dms.DataNumeric("Nominal", 1, 0, 0) < 100 Then
                btnDelete.Visible = False
            End If


        Catch ex As Exception
            ' Errors here are only logged, so the form still opens.
            WriteDiagnostics("GalnoTra.frmNominalLedgeCodeupdate_Load() - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try

            dms.CallProg("WIN.NOMINAL.CODE.SAVE", dms.Record("Nominal"))
            ' Closes only after the save succeeds, so the edits stay on the form when it throws.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgeCodeupdate.btnUpdate_Click() - Error: " & ex.Message, Nothing)
            DorleVo.clsDmsData.DmsMsgbox("Error saving nominal code: " & ex.Message, MsgBoxStyle.Exclamation, "Nominal Code")
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If DorleVo.clsDmsData.DmsMsgbox("Delete Nominal Code?", MsgBoxStyle.YesNo, "Nominal Code") = MsgBoxResult.Yes Then
                Dim oldValue As String = dms.Data("Nominal", 2, 0, 0)
                dms.Data("Nominal", 2, 0, 0) = "*" & oldValue
                ' If the save throws, field 2 gets its old value back, so a retry of Update or
                ' Delete doesn't stack a second "*". The rethrow reaches the outer handler, which
                ' logs and reports it.
                Try
                    dms.CallProg("WIN.NOMINAL.CODE.SAVE", dms.Record("Nominal"))
                Catch
                    dms.Data("Nominal", 2, 0, 0) = oldValue
                    Throw
                End Try

                Me.Close()
            End If

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgeCodeupdate.btnDelete_Click() - Error: " & ex.Message, Nothing)
            DorleVo.clsDmsData.DmsMsgbox("Error deleting nominal code: " & ex.Message, MsgBoxStyle.Exclamation, "Nominal Code")

        End Try
    End Sub
End Class
