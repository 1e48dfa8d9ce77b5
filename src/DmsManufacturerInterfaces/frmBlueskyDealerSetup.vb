''' <summary>
''' Loads this branch's settings when the form opens and writes them back on save, both through the
''' external program WIN.BLUE.SKY.PARAMS. Load sends a "GET" request keyed by branch number and
''' keeps the reply as the "id" record. Save builds a "SET" request from that record's fields 1 to 5
''' and keeps the reply as "Out". Save relies on Load having filled "id" first.
''' </summary>
Public Class frmBlueskyDealerSetup

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        Try
            'ADD RECORD TO INPUT FILE TO SEND TO THE MAINT APP
            Dim sLastFourBlueskyDealerID As String = dms.data("id", 1, 0, 0)
            dms.CreateRecordOnly("In")
            Dim sID As String = dms.data("id", 5, 0, 0)
            ' The length test stops Substring from throwing on values shorter than four
            ' characters, so "dealer" becomes "dealer.zip" while "x.zip" is left unchanged.
            If sID.Length < 4 OrElse sID.Substring(sID.Length - 4) <> ".zip" Then
                dms.data("id", 5, 0, 0) += ".zip"
            End If
            dms.data("In", 1, 0, 0) = dmsuser.BranchNo
            dms.data("In", 2, 0, 0) = "SET"
            dms.data("In", 3, 0, 0) = sLastFourBlueskyDealerID
            dms.data("In", 4, 0, 0) = dms.data("id", 2, 0, 0)
            dms.data("In", 5, 0, 0) = dms.data("id", 3, 0, 0)
            dms.data("In", 6, 0, 0) = dms.data("id", 4, 0, 0)
            dms.data("In", 7, 0, 0) = dms.data("id", 5, 0, 0)

            'GET INPUT RECORD
            dms.CreateRecordOnly("Out")
            dms.set_record("Out", dms.CallProg("WIN.BLUE.SKY.PARAMS", dms.get_record("In")))
            ' This line is reached only when the call succeeds, so on an error the form stays open
            ' after logging.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmBlueskyDealerSetup_btnSave_Click - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmBlueskyDealerSetup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            'ADD RECORD TO INPUT FILE TO SEND TO THE MAINT APP
            dms.CreateRecordOnly("in")
            dms.data("in", 1, 0, 0) = dmsuser.BranchNo
            dms.data("in", 2, 0, 0) = "GET"

            'GET INPUT RECORD
            dms.CreateRecordOnly("id")
            ' The reply becomes the "id" record whose fields btnSave_Click later copies into the
            ' SET request.
            dms.set_record("id", dms.CallProg("WIN.BLUE.SKY.PARAMS", dms.get_record("in")))
        Catch ex As Exception
            WriteDiagnostics("frmBlueskyDealerSetup_frmBlueskyDealerSetup_Load - Error: " + ex.Message, Nothing)
            ' A failed GET disables Save, so no SET request is built from a record that was never
            ' loaded.
            btnSave.Enabled = False
        End Try
    End Sub

End Class
