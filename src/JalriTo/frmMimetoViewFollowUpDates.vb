' Shows follow-up details for one vehicle and lets the user switch its job. The caller sets
' DataItem and ViewingFor before the form loads, then reads Cancelled after it closes. On load the
' form sends the vehicle ID, branch number and ViewingFor to WIN.MIMETO.FOLLOW.UP.CHECK and fills
' its controls from the returned FollowUp record.
Imports DorleVo
Imports DevExpress.XtraLayout
Public Class frmMimetoViewFollowUpDates
    Inherits TalvoTia.frmDmsBase

    Public DataItem As MimetoDataItem
    Public ViewingFor As String
    ''' <summary>
    ''' Starts True, so any close other than through OK reports a cancel.
    ''' </summary>
    Public Cancelled As Boolean = True

    Private Sub frmMimetoViewFollowUpDates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("FollowUp")
        dms.CreateRecordOnly("Params")
        dms.Data("Params", 1) = Me.DataItem.VehicleID
        dms.Data("Params", 2) = TalvoTia.frmDmsBase.dmsuser.BranchNo
        dms.Data("Params", 3) = ViewingFor
        dms.Record("FollowUp") = dms.CallProg("WIN.MIMETO.FOLLOW.UP.CHECK", dms.Record("Params"))

        ' Field 5 holds value-mark-separated lines, so each value shows on its own line.
        txtinfo.Text = dms.Data("FollowUp", 5).Replace(clsDmsData.VM, Environment.NewLine)

        Try
            '  load jobs onto tab
            ListView1.Items.Clear()

            ' Fields 1 and 2 are parallel lists, so value r of each makes one row; three values in
            ' field 1 give three rows.
            For r As Integer = 1 To dms.Dcount("FollowUp", 1)
                Dim tmpListViewItem As New ListViewItem
                tmpListViewItem = New ListViewItem(dms.Data("FollowUp", 1, r))
                tmpListViewItem.SubItems.Add(dms.Data("FollowUp", 2, r))
                ListView1.Items.Add(tmpListViewItem)
            Next
        Catch ex As Exception
            WriteDiagnostics("Error loading jobs to list: " & ex.Message)
        End Try

        ' Fields 3 and 4 are parallel description and value lists for the lookup.
        If dms.Dcount("FollowUp", 3) > 0 Then
            pnlSwitch.Enabled = True
            Dim tmpDesc As String() = dms.Data("FollowUp", 3).Split(clsDmsData.VM)
            Dim tmpVal As String() = dms.Data("FollowUp", 4).Split(clsDmsData.VM)
            DmsLookup1.Description = tmpDesc
            DmsLookup1.Value = tmpVal
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Cancelled = True
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnOK.Click
        UpdateMimeto()
        ' Set only after UpdateMimeto returns, so if the switch call throws, Cancelled stays True.
        Cancelled = False
        Me.Close()
    End Sub

    Private Sub UpdateMimeto()
        dms.CreateRecordOnly("Change")
        dms.Data("Change", 1) = Me.DataItem.VehicleID
        dms.Data("Change", 2) = dms.Data("Update", 1)
        dms.Record("FollowUp") = dms.CallProg("WIN.MIMETO.SWITCH.JOB", dms.Record("Change"))

    End Sub

    ''' <summary>
    ''' OK becomes enabled only after the lookup selection changes.
    ''' </summary>
    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        dmsBtnOK.Enabled = True
    End Sub
End Class
