' Walks the registrations held in the IdList record and, for each one, opens its vehicle record,
' runs the late-bound Hpi lookup and writes the record back stamped with the date and staff
' number. Only staff number "1" may use the form, and Go runs the whole batch, showing progress in
' lblCount against lblTotal.
Imports DorleVo
Imports DmsObjects
Public Class frmVRMVehicles
    Inherits TalvoTia.frmDmsBase

    Private Sub frmVRMVehicles_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Any other staff number gets the message and the form closes before it can be used.
            If dmsuser.StaffNo <> "1" Then
                DorleVo.clsDmsData.DmsMsgbox("For DMS Use Only!", MsgBoxStyle.OkOnly, Nothing)
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmVRMVehicles_frmVRMVehicles_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnGo_Click(sender As Object, e As EventArgs) Handles btnGo.Click
        Dim lngCntr As Integer
        Try
            lblTotal.Text = dms.Dcount("IdList", 1, 1)
            Dim clsFunctions As New DmsObjects.Functions
            For lngCntr = 1 To dms.Dcount("IdList", 1, 1)
                Me.lblCount.Text = lngCntr
                ' A fresh Hpi instance is loaded on every pass, and if it reports HPI as disabled
                ' the whole run stops, leaving later registrations unprocessed.
                Dim clsHpi As Object = clsFunctions.LoadMeByName("MinoZa.dll", "MinoZa.Hpi", Nothing)
                If clsHpi.HpiEnabled = False Then
                    Exit Sub
                End If
                Dim strVrm As String = dms.data("IdList", 1, 1, lngCntr)
                ' A failure on one registration is logged and the loop moves to the next.
                Try
                    dms.Createrecord("Vehicle", "CUSTOMERS.VEHICLES", strVrm, DorleVo.clsDmsData.ReadAction.update)
                    ' This sends field 2 of the vehicle record, opened for update and keyed by the
                    ' registration, to the descriptive check.
                    clsHpi.DescriptiveCheck(dms.data("Vehicle", 2, 0, 0))
                    If clsHpi.HpiSuccessful Then
                        dms.Record("Vehicle") = clsHpi.BuildCustomerRecord(strVrm)
                    End If
                    ' The date and staff stamps are written whether or not the lookup succeeded,
                    ' so every vehicle reached is rewritten.
                    dms.data("Vehicle", 33, 0, 0) = DorleVo.clsDmsData.Date()
                    dms.data("Vehicle", 32, 0, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
                    dms.WriteRecord("Vehicle")
                    clsHpi = Nothing
                    GC.Collect()
                    GC.WaitForPendingFinalizers()
                Catch ex As Exception
                    WriteDiagnostics("frmVRMVehicles_btnGo_Click - Error for " & strVrm & ": " & ex.Message, Nothing)
                End Try
            Next
        Catch ex As Exception
            WriteDiagnostics("frmVRMVehicles_btnGo_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
