' Loads the branch's credential record into the working record "pars" when the form opens and
' keeps a copy in "orig". The button saves "pars" and closes. Closing asks for confirmation
' whenever "pars" no longer matches "orig".
Imports System.ComponentModel

Public Class frmReefSetup


#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub frmReefSetup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' "orig" is the snapshot that the Closing handler compares against.
            dms.CreateRecordOnly("args")
            dms.CreateRecordOnly("orig")
            dms.set_data("args", 1, 0, 0, dmsuser.BranchNo)
            ' The record returned here becomes "pars", which the save button sends back.
            dms.set_record("pars", dms.CallProg("WIN.REEF.CREDENTIALS", dms.get_record("args")))
            dms.set_record("orig", dms.get_record("pars"))
        Catch ex As Exception
            WriteDiagnostics("frmReefSetup_frmReefSetup_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            ' Field 5 of "pars" is set to the branch number before the save program runs.
            dms.set_data("pars", 5, 0, 0, dmsuser.BranchNo)
            dms.CallProg("WIN.REEF.CREDENTIALS.SAVE", dms.get_record("pars"))
            ' Syncing the snapshot before Close stops the Closing handler from prompting after a
            ' save.
            dms.set_record("orig", dms.get_record("pars"))
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmReefSetup_DmsButton1_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmReefSetup_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' Whole-record strings are compared, so a change to any field triggers the prompt.
            If dms.get_record("orig").StringVal <> dms.get_record("pars").StringVal Then
                If DorleVo.clsDmsData.DmsMsgbox("Close without saving changes?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Confirm") = MsgBoxResult.No Then
                    ' Cancelling keeps the form open with the edits intact.
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmReefSetup_frmReefSetup_Closing - Error: " & ex.Message)
        End Try
    End Sub
End Class
