' Edits per-branch Iveco NEXT export parameters and Iveco customer types through the dms record
' store. The constructor loads the branch list and the first branch's NextSettings record.
' Changing the branch writes the current record, blanks it, and loads the record whose key suffix
' is the branch's position in the list. Customer types are read and written through one backend
' program, which chooses GET or SET from field 6 of a Request record. Load and the channel buttons
' fill DmsReport1 with the channel mapping report for the signed-in user's branch, and rebuild it
' after each mapping update.
#Region " Imports "


Imports System
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports TalvoTia
Imports System.IO.StringWriter
Imports System.Windows.Forms
Imports DorleVo
Imports DevExpress
Imports frmDmsBase = TalvoTia.frmDmsBase
#End Region

Public Class frmIvecoNextSettings
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        InitializeComponent()
        dms.createrecord("Branches", "PARAMETERS", "BRANCH.LIST", DorleVo.clsDmsData.ReadAction.Read)
        ' Suffix 1 matches the key that BranchLookup_Changed builds for the branch at position 1
        ' in the list.
        dms.createrecord("NextSettings", "PARAMETERS", "EXPORT.IVECO.NEXT.COMMS.1", DorleVo.clsDmsData.ReadAction.Read)
    End Sub

    Private Sub BranchLookup_Changed() Handles BranchLookup.Changed
        ' Saving first writes any edits to the previously selected branch before its record is
        ' replaced below.
        SaveBranchNextSettings()
        Dim branchno As String = BranchLookup.SelectedItem
        Dim bno As Integer = dms.get_Dcount("Branches", 1, 0)
        Dim recno As String = ""
        ' Finds the 1-based position of the selected branch in field 1 of Branches. For example,
        ' the third listed branch gives recno "3" and the key EXPORT.IVECO.NEXT.COMMS.3. Setting
        ' idx to bno ends the loop after the first match. If nothing matches, recno stays empty
        ' and the key ends with the bare dot.
        For idx As Integer = 1 To bno
            If branchno = dms.get_data("Branches", 1, idx, 0) Then
                recno = idx
                idx = bno
            End If
        Next
        dms.createrecord("NextSettings", "PARAMETERS", "EXPORT.IVECO.NEXT.COMMS." & recno, DorleVo.clsDmsData.ReadAction.Read)
        ' Only the exact text "1" in field 6 counts as enabled, while any non-empty field 5 locks
        ' the transmission box.
        If dms.get_data("NextSettings", 6, 1, 0) = "1" Then
            EnabledCheckBox.Checked = True
        Else
            EnabledCheckBox.Checked = False
        End If

        If dms.get_data("NextSettings", 5, 1, 0) <> "" Then
            TransmissionTextBox.Enabled = False
        Else
            TransmissionTextBox.Enabled = True
        End If

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        dms.WriteRecord("NextSettings")

        clsDmsData.DmsMsgbox("NEXT2 Settings Saved", MsgBoxStyle.Information, Nothing)
        Return
    End Sub

    Private Sub SaveBranchNextSettings()
        ' The record is written before blanking, so the cleared fields are never saved. It then
        ' stays empty until the next createrecord reloads it.
        dms.WriteRecord("NextSettings")
        Dim anz As Integer = dms.get_Dcount("NextSettings", 0, 0)
        For idx As Integer = 1 To anz
            dms.set_data("NextSettings", idx, 0, 0, "")
        Next
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub

    Private Sub TypeLookup_DmsChanged() Handles TypeLookup.DmsChanged
        Try
            dms.CreateRecordOnly("Request")
            dms.set_data("Request", 1, 0, 0, dms.get_data("CustomerTypes", 1, 0, 0))
            ' Field 6 selects the operation on WIN.IVECO.CUSTOMER.TYPES: GET here, SET in
            ' UpdateType. Field 1 carries the type code.
            dms.set_data("Request", 6, 0, 0, "GET")
            dms.resetrecord("TypeRec")
            dms.set_record("TypeRec", dms.CallProg("WIN.IVECO.CUSTOMER.TYPES",
            dms.get_record("Request")))
        Catch ex As Exception
            ' Failures are only logged, so the user is not told, and TypeRec may be left reset.
            WriteDiagnostics("frmFordGWEUtilities_UserLookup_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton3_Click(sender As Object, e As EventArgs) Handles DmsButton3.Click
        UpdateType()
    End Sub

    Private Sub UpdateType()
        Try
            dms.CreateRecordOnly("Request")
            dms.set_data("Request", 1, 0, 0, dms.get_data("TypeRec", 1, 0, 0))
            dms.set_data("Request", 2, 0, 0, dms.get_data("TypeRec", 2, 0, 0))
            dms.set_data("Request", 6, 0, 0, "SET")
            Dim reply = dms.CallProg("WIN.IVECO.CUSTOMER.TYPES",
            dms.get_record("Request"))
            ' TypeRec is replaced with the reply, so the form shows what the backend returned
            ' after the SET.
            dms.resetrecord("TypeRec")
            dms.set_record("TypeRec", reply)

            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmFordGWEUtilities_UserLookup_DmsChanged - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, Nothing)
        End Try
    End Sub

    Private Async Sub frmIvecoNextSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Unlike BranchLookup_Changed, the unchecked and enabled states are never assigned here.
        If dms.get_data("NextSettings", 6, 1, 0) = "1" Then
            EnabledCheckBox.Checked = True
        End If

        If dms.get_data("NextSettings", 5, 1, 0) <> "" Then
            TransmissionTextBox.Enabled = False
        End If

        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, frmDmsBase.dmsuser.BranchNo)
        Await DmsReport1.PopulateCallAsync("WIN.IVECO.CHANNEL.MAPPING.REPORT", dms.get_record("tmp"), False)
    End Sub

    Private Async Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click

        Dim profile As String = dms.get_data("Channels", 1, 0, 0)
        Dim sub_channel As String = dms.get_data("Channels", 2, 0, 0)

        dms.CreateRecordOnly("Response")
        ' The whole Channels record is sent as the update request, and the report is then rebuilt
        ' so it reflects the saved mapping.
        dms.set_record("Response", dms.CallProg("WIN.IVECO.CHANNEL.MAPPING.UPDATE", dms.get_record("Channels")))

        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, frmDmsBase.dmsuser.BranchNo)
        Await DmsReport1.PopulateCallAsync("WIN.IVECO.CHANNEL.MAPPING.REPORT", dms.get_record("tmp"), False)
        dms.RefreshControls()


    End Sub

    Private Async Sub DmsButton4_Click(sender As Object, e As EventArgs) Handles DmsButton4.Click

        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, frmDmsBase.dmsuser.BranchNo)
        ' Repeats the report call from Load for the user's branch without changing any data.
        Await DmsReport1.PopulateCallAsync("WIN.IVECO.CHANNEL.MAPPING.REPORT", dms.get_record("tmp"), False)


    End Sub
End Class
