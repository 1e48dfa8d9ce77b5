' Shows one data cleanse run, loading its log record into the "Cleanse" buffer when the form is
' built. Approve and Delete each build a small record keyed by the run id and pass it to a
' program; the form closes once the user confirms either action.
Imports DorleVo
Imports DorleVo.clsDmsData

Public Class frmCustomerDataCleansingView
    Private _id As String

    Public Sub New(ByVal id As String)
        InitializeComponent()
        _id = id
        dms.createrecord("Cleanse", "DATA.CLEANSE.LOG", id, ReadAction.FIRST_UPDATE)

        ' Both buttons are enabled only when field 9 of the log record is empty; otherwise this
        ' code leaves them as they are.
        If dms.get_data("Cleanse", 9, 0, 0) = "" Then btnDelete.Enabled = True
        If dms.get_data("Cleanse", 9, 0, 0) = "" Then btnApprove.Enabled = True

    End Sub



    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnApprove_Click(sender As Object, e As EventArgs) Handles btnApprove.Click
        If clsDmsData.DmsMsgbox("Approve approximat (ongoing monthly for a Vehicle Watch) cost of " & ChrW(163) & dms.get_datamr2("Cleanse", 8, 0, 0) & " and Process?", MsgBoxStyle.YesNo, "Approval") = MsgBoxResult.Yes Then
            'process the cleanse
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _id)
            dms.set_data("tmp", 2, 0, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
            dms.CallProg("WIN.CUSTOMER.DATA.CLEANSE.IMPORT", dms.get_record("tmp"))

            Me.Close()
        End If
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If clsDmsData.DmsMsgbox("Delete Data Cleanse Run?", MsgBoxStyle.YesNo, "Delete") = MsgBoxResult.Yes Then

            dms.CreateRecordOnly("CleanseDel")
            dms.set_data("CleanseDel", 1, 0, 0, _id)
            ' The program's returned record replaces CleanseDel, so fields 1 and 2 are read
            ' afterwards as the result.
            dms.set_record("CleanseDel", dms.CallProg("WIN.DATA.CLEANSE.DELETE", dms.get_record("CleanseDel")))

            ' A "0" in field 1 means failure, and field 2 holds the message; the form still closes
            ' after showing it.
            If dms.get_data("CleanseDel", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.get_data("CleanseDel", 2, 0, 0), MsgBoxStyle.Exclamation, "ERROR")
            End If

            Me.Close()
        End If
    End Sub
End Class
