' Looks up a Ford fixed content job by code and saves its fixed price. DmsButton1 sends branch,
' code and customer number to WIN.FORD.FCJ.GET and keeps the reply in the FcjData record.
' DmsButton2 then writes field 11 of that reply as the price against the code and closes the form.
' A failed lookup clears the stored code, so the save writes nothing.
Imports DorleVo

Public Class frmFordFCJDisplay
    Private _fmodel As String
    Private _fgrp As String = ""
    Private _fsct As String = ""
    Private _fjCode As String = ""
    Private _fCode As String = ""
    Private _fcj As Object = ""
    Private _customerNo As String


    Private Sub DmsButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        ' The code is captured only here, so later text box edits are not saved until lookup runs
        ' again.
        _fCode = FCJCodeTextBox.Text
        populateData()
    End Sub
    Private Sub populateData()
        Try
            dms.CreateRecordOnly("FcjData")
            dms.CreateRecordOnly("Request")

            dms.set_data("Request", 1, 0, 0, CStr(dmsuser.BranchNo))
            dms.set_data("Request", 2, 0, 0, _fCode)
            dms.set_data("Request", 3, 0, 0, _customerNo)

            dms.set_record("FcjData", dms.CallProg("WIN.FORD.FCJ.GET", dms.get_record("Request")))

            ' A first reply field of "0" marks failure, with the message in field 2.
            If dms.get_data("FcjData", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.get_data("FcjData", 2, 0, 0), MsgBoxStyle.Exclamation, "Ford Fixed Content Job")
                _fCode = ""
            End If

        Catch ex As Exception
            WriteDiagnostics("frmFordFCJDisplay_populateData - Error: " & ex.Message, Nothing)
            _fCode = ""
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Exclamation, "Ford Fixed Content Job")
        End Try
    End Sub


    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try
            ' An empty code means no successful lookup, so nothing is written.
            If Not _fCode = "" Then
                dms.createrecord("FixedPrice", "FORD.FCJ.FIXED.PRICE", _fCode, clsDmsData.ReadAction.Update)
                dms.set_data("FixedPrice", 1, 0, 0, dms.get_data("FcjData", 11, 0, 0))
                dms.WriteRecord("FixedPrice")
            End If

        Catch ex As Exception
            WriteDiagnostics("frmFordFCJDisplay_DmsButton2_Click - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Exclamation, "Ford Fixed Content Job")
            Return
        End Try
        ' Close sits outside the Try; when the write fails the Catch returns first, so the form stays open.
        Close()
    End Sub
End Class
