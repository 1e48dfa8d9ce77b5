' Transfers a technician to another branch's workshop through a server program. The constructor
' creates the "Data" record and puts the technician number in field 1. On Transfer, field 2 is
' checked as the target branch and field 3 as the password. The whole record is then sent to
' WIN.WORKS.TECH.TRANSFER, and the reply is read from the "Result" record.
Imports System.Windows.Forms
Imports DorleVo
Imports TalvoTia.Extensions

Public Class frmTechTransfer
    Inherits TalvoTia.frmDmsBase


    Public Sub New(TechNo As String)
        InitializeComponent()
        dms.CreateRecordOnly("Data")
        dms.Data("Data", 1, 0, 0) = TechNo
        Me.DmsTextBox1.Enabled = False
    End Sub

    Private Sub frmTechTransfer_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
    End Sub

    Private Sub btnTransfer_Click(sender As System.Object, e As System.EventArgs) Handles btnTransfer.Click
        Try
            ' An empty branch or the user's own branch is refused, because a transfer must move
            ' the technician elsewhere.
            If dms.Data("Data", 2, 0, 0) = "" OrElse dms.Data("Data", 2, 0, 0) = dmsuser.BranchNo Then
                clsDmsData.DmsMsgbox("Must Choose a branch that is not this branch!", MsgBoxStyle.Exclamation, "Transfer Technician")
                Exit Sub
            End If
            If dms.Data("Data", 3, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("No password entered!", MsgBoxStyle.Exclamation, "Transfer Technician")
                Exit Sub
            End If
            dms.CreateRecordOnly("Result")
            dms.Record("Result") = dms.CallProg("WIN.WORKS.TECH.TRANSFER", dms.Record("Data"))
            ' A first result field of "0" marks failure, with the reason in field 2; any other
            ' value counts as success.
            If dms.Data("Result", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.Data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Transfer Technician")
                Exit Sub
            End If
            clsDmsData.DmsMsgbox("Technician has been transferred. As soon as you clock out of the other workshop you will be returned to this one.", MsgBoxStyle.Information, "Transfer Technician")
            Me.Close()

        Catch ex As Exception
            ' Exceptions are only logged, so the form stays open and the user sees no message.
            WriteDiagnostics("frmTechTransfer.vb_btnTransfer_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
