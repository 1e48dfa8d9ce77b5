' Loads the stored feed settings record into a scratch record "tmp" in a different field order,
' and on save maps the scratch fields back and writes the record. Cancel closes without writing.
Imports DorleVo

Public Class frmJatoSetup
    Inherits TalvoTia.frmDmsBase

    Private Sub frmJatoSetup_Load(sender As Object, e As EventArgs) Handles Me.Load

        dms.CreateRecordOnly("tmp")
        dms.createrecord("Jato", "PARAMETERS", "JATO.FEED.SETTINGS", clsDmsData.ReadAction.FindFile)

        ' Fields are reordered, e.g. tmp 1 takes Jato 5 and tmp 3 takes Jato 1; save applies the
        ' reverse map so each value returns to its original slot.
        dms.set_data("tmp", 1, 0, 0, dms.get_data("Jato", 5, 0, 0))
        dms.set_data("tmp", 2, 0, 0, dms.get_data("Jato", 2, 0, 0))
        dms.set_data("tmp", 3, 0, 0, dms.get_data("Jato", 1, 0, 0))
        dms.set_data("tmp", 4, 0, 0, dms.get_data("Jato", 6, 0, 0))
        dms.set_data("tmp", 5, 0, 0, dms.get_data("Jato", 7, 0, 0))

        dms.set_data("tmp", 6, 0, 0, dms.get_data("Jato", 9, 0, 0))
        dms.set_data("tmp", 7, 0, 0, dms.get_data("Jato", 10, 0, 0))
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        dms.set_data("Jato", 1, 0, 0, dms.get_data("tmp", 3, 0, 0))
        dms.set_data("Jato", 2, 0, 0, dms.get_data("tmp", 2, 0, 0))
        ' Fields 3 and 4 are not carried through tmp and are blanked on every save.
        dms.set_data("Jato", 3, 0, 0, "")
        dms.set_data("Jato", 4, 0, 0, "")
        dms.set_data("Jato", 5, 0, 0, dms.get_data("tmp", 1, 0, 0))
        dms.set_data("Jato", 6, 0, 0, dms.get_data("tmp", 4, 0, 0))
        dms.set_data("Jato", 7, 0, 0, dms.get_data("tmp", 5, 0, 0))
        dms.CreateRecordOnly("root")
        dms.set_record("root", dms.CallProg("DMS.ROOT", dms.get_record("root")))
        ' Field 8 is rebuilt from the DMS.ROOT result, e.g. root "C:\dms" gives "C:\dms\incoming".
        dms.set_data("Jato", 8, 0, 0, dms.get_data("root", 1, 0, 0) & "\incoming")

        dms.set_data("Jato", 9, 0, 0, dms.get_data("tmp", 6, 0, 0))
        dms.set_data("Jato", 10, 0, 0, dms.get_data("tmp", 7, 0, 0))

        dms.WriteRecord("Jato")
        Me.Close()

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
