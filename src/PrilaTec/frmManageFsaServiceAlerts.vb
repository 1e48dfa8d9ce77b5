' Lists the suggested field service alerts with checkboxes and, on confirmation, packs the checked
' rows into AlertList for the caller to read after Close. SuggestedList must be set before the
' form loads, because the Load handler iterates it directly.
Imports Extensions
Imports DorleVo.clsDmsData

Public Class frmManageFsaServiceAlerts

    Public AlertList As String = String.Empty
    Public SuggestedList As List(Of FieldServiceAlerts) = Nothing

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click

        ' Clearing AlertList here means a caller sees no alerts selected when this button closes
        ' the form.
        AlertList = String.Empty
        Close()

    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click

        AlertList = String.Empty
        For Each listData As ListViewitem In lvwFsaAlerts.Items
            If listData.Checked = True Then
                If Not AlertList = "" Then
                    ' AM separates rows and VM separates the five columns within a row, so the
                    ' caller can split on both.
                    AlertList += AM
                End If
                AlertList += listData.Text & VM & listData.SubItems(1).Text & VM & listData.SubItems(2).Text & VM & listData.SubItems(3).Text & VM & listData.SubItems(4).Text
            End If
        Next
        Close()

    End Sub

    Private Sub frmManageFsaServiceAlerts_Load(sender As Object, e As EventArgs) Handles Me.Load
        lvwFsaAlerts.Items.Clear()
        For Each alert In SuggestedList
            Dim codeVal As String = alert.Code1
            Dim descVal As String = alert.Desc1
            Dim repaireTimeVal As String = alert.Time1
            Dim recallStatusVal As String = alert.RecallStatus1
            Dim urlVal As String = alert.Url1
            Dim item As ListViewitem
            item = New ListViewitem(codeVal)
            item.SubItems.Add(descVal)
            item.SubItems.Add(repaireTimeVal)
            item.SubItems.Add(recallStatusVal)
            item.SubItems.Add(urlVal)
            ' Every suggested alert starts checked, so confirming without changes returns all of
            ' them.
            item.Checked = True
            lvwFsaAlerts.Items.Add(item)
        Next
    End Sub

End Class
