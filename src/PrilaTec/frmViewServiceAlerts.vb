''' <summary>
''' Shows the alerts passed in AlertInfo as a checkable list and hands the checked ones back through
''' Requests. Load fills the list from AlertInfo. The second button gathers the checked rows into
''' Requests and closes the form; the first empties Requests and closes it. The caller therefore
''' reads Requests once the form has closed.
''' </summary>
Public Class frmViewServiceAlerts

    Public AlertInfo As String = String.Empty
    Public Requests As String = String.Empty

    Private _defaulting As Boolean = False

    Private Sub frmViewServiceAlerts_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("ServiceAlerts")
        dms.record("ServiceAlerts").StringVal = AlertInfo

        lvwAlerts.Items.Clear()

        If AlertInfo <> "" Then ShowAlerts()
    End Sub

    Private Sub ShowAlerts()
        dms.CreateRecordOnly("alerts")
        dms.record("alerts").StringVal = AlertInfo

        ' Each value of field 1 is one alert. Its first subvalue is a date and the next three fill
        ' the other columns; alerts whose fourth subvalue is "Yes" are left out of the list.
        For I1 As Integer = 1 To dms.Dcount("alerts", 1, 0)
            Dim lvwItm As New ListViewItem
            lvwItm.Text = dms.dataDate("alerts", 1, I1, 1)
            lvwItm.SubItems.Add(dms.data("alerts", 1, I1, 2))
            lvwItm.SubItems.Add(dms.data("alerts", 1, I1, 3))
            lvwItm.SubItems.Add(dms.data("alerts", 1, I1, 4))
            If dms.data("alerts", 1, I1, 4) <> "Yes" Then lvwAlerts.Items.Add(lvwItm)
            lvwItm = Nothing
        Next
    End Sub

    Private Sub GetRequests()
        For Each lvwItm As ListViewItem In lvwAlerts.Items
            If lvwItm.Tag <> "X" Then
                If lvwItm.Checked Then
                    ' Rows are joined by VM and their fields by SVM. Each row ends with its
                    ' one-based list position, so the third listed row ends in 3.
                    If Requests <> "" Then Requests &= DorleVo.clsDmsData.VM
                    Requests &= lvwItm.Text
                    Requests &= DorleVo.clsDmsData.SVM
                    Requests &= lvwItm.SubItems(1).Text & DorleVo.clsDmsData.SVM
                    Requests &= lvwItm.SubItems(2).Text & DorleVo.clsDmsData.SVM
                    Requests &= lvwItm.SubItems(3).Text & DorleVo.clsDmsData.SVM
                    Requests &= CStr(lvwItm.Index + 1)
                End If
            End If
        Next
    End Sub

    Private Sub DmsButton1_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton1.Click
        Requests = String.Empty
        Me.Close()
    End Sub

    Private Sub DmsButton2_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton2.Click
        GetRequests()
        Me.Close()
    End Sub

    Private Sub lvwAlerts_ItemCheck(sender As Object, e As System.Windows.Forms.ItemCheckEventArgs) Handles lvwAlerts.ItemCheck
        ' Rows tagged "X" can never be checked, which matches the skip in GetRequests.
        If lvwAlerts.Items(e.Index).Tag = "X" Then e.NewValue = CheckState.Unchecked
    End Sub
End Class
