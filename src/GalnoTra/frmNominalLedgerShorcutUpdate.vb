Imports DmsObjects

Public Class frmNominalLedgerShorcutUpdate
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        MyBase.new()
        InitializeComponent()

        dms.CreateRecordOnly("tmp")
        ' "NEW" asks the load program for a blank shortcut instead of an existing line.
        dms.data("tmp", 1) = "NEW"
        dms.CreateRecordOnly("ShortCut")
        dms.Record("ShortCut") = dms.CallProg("WIN.NOM.SHORTCUT.LOAD", dms.Record("tmp"))
    End Sub

    Public Sub New(ByVal LineNo As Integer)
        ' This call is required by the Windows Form Designer.
        MyBase.new()
        InitializeComponent()

        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = CStr(LineNo)
        dms.CreateRecordOnly("ShortCut")
        dms.Record("ShortCut") = dms.CallProg("WIN.NOM.SHORTCUT.LOAD", dms.Record("tmp"))
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            dms.CallProg("WIN.NOM.SHORTCUT.SAVE", dms.Record("ShortCut"))
            ' Closes only after the save succeeds, so the edits stay on the form when it throws.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerShorcutUpdate.btnUpdate_Click() - Error: " & ex.Message, Nothing)
            DorleVo.clsDmsData.DmsMsgbox("Error saving shortcut: " & ex.Message, MsgBoxStyle.Exclamation, "Nominal Shortcut")
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            ' Prefixing "*" to field 2 marks the shortcut as deleted; nothing is removed until the
            ' save below writes the record back.
            Dim oldValue As String = dms.data("ShortCut", 2)
            dms.data("ShortCut", 2) = "*" + oldValue
            btnUpdate.PerformClick()
            ' The mark comes off again, so a delete whose save failed leaves the shortcut as it was.
            dms.data("ShortCut", 2) = oldValue
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerShorcutUpdate.btnDelete_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
