' Posts a vehicle write-down by building a "Data" record from the stock number, user, date and
' branch, then sending it to a server program. The constructor first sends the stock number to a
' test program, whose reply decides whether the write-back controls are shown and supplies field 7
' of the posted record. Posting closes the form only on a "1" reply. Otherwise it shows the
' reply's second field.
Imports System.ComponentModel
Imports System.Math
Imports DorleVo.clsDmsData
Imports DorleVo
Imports DorleVo.ERPControls
Imports TalvoTia.frmDmsBase



Public Class frmVehicleWriteDown

    Public Sub New(StockNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The "Test" record is replaced by the program's reply, so its fields 1 and 2 afterwards
        ' come from that reply.
        dms.CreateRecordOnly("Test")
        dms.set_data("Test", 1, 0, 0, StockNo)
        dms.set_record("Test", dms.CallProg("WIN.VEHICLES.TEST.WRITE.BACK", dms.get_record("Test")))
        ' A reply of "0" hides the write-back controls, and any other value leaves them visible.
        If dms.get_data("Test", 1, 0, 0) = "0" Then
            txtWriteBack.Visible = False
            lblWriteBack.Visible = False
        End If

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Data")
        dms.set_data("Data", 1, 0, 0, StockNo)
        dms.set_data("Data", 4, 0, 0, dmsuser.StaffNo)
        dms.set_data("Data", 5, 0, 0, CStr([Date]()))
        dms.set_data("Data", 6, 0, 0, CStr(dmsuser.BranchNo))
        ' Field 7 copies field 2 of the test reply, so this step must run after the test call
        ' above.
        dms.set_data("Data", 7, 0, 0, dms.get_data("Test", 2, 0, 0))
        DmsLookup1.LookupAmc = dmsuser.CompanyNo


    End Sub
    Private Sub frmVehicleWriteDown_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        Try

            ' Only emptiness is checked here, and any other validation of the amount is left to
            ' the server program.
            If dms.get_data("Data", 2, 0, 0) = "" Then
                DmsMsgbox("Must enter write down amount!", MsgBoxStyle.Exclamation, "Write Down")
                Exit Sub
            End If

            dms.CreateRecordOnly("Result")
            dms.set_record("Result", dms.CallProg("WIN.VEHICLES.WRITE.DOWN", dms.get_record("Data")))
            ' Any reply other than "1", including an empty one, keeps the form open.
            If dms.get_data("Result", 1, 0, 0) <> "1" Then
                DmsMsgbox(dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Write Down")
                Exit Sub
            End If

            Close()


        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleWriteDown.btnPost_Click - Error: " & ex.Message, Nothing)
            ' The outcome is reported as unconfirmed because the exception may arise after the
            ' server call has already run.
            DmsMsgbox("Unable to confirm the write down was posted: " & ex.Message, MsgBoxStyle.Exclamation, "Write Down")
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try

            'close the form
            Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleWriteDown.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnAlowBranchChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlowBranchChange.Click
        Try

            dms.createrecord("Keywords", "PARAMETERS", "AUTHORITY.NUMBERS", ReadAction.Read)
            ' An empty keyword 14 unlocks the lookup without a prompt. Otherwise the entry must
            ' match it exactly, and a mismatch leaves the lookup locked and the button visible.
            If dms.get_data("Keywords", 14, 0, 0) = "" Then
                DmsLookup1.Enabled = True
                btnAlowBranchChange.Visible = False
            Else
                If dms.get_data("Keywords", 14, 0, 0) = dms.InputBox("Keyword (14) to Allow", "Branch Override", True, "", False) Then
                    DmsLookup1.Enabled = True
                    btnAlowBranchChange.Visible = False
                End If
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleWriteDown.btnAlowBranchChange_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub


End Class
