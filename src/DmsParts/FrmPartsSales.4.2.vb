' With the PartLocations privilege, the settings button opens the part viewer for the current part
' number. The screen is then refreshed and the part reloaded, so changes made in the viewer
' appear.
Imports TalvoTia.frmDmsBase

Partial Public Class FrmPartsSales

#Region "Btn - Order Lines"

#End Region
#Region "Btn - Workshop Quote"

#End Region
#Region "Btn - Settings"

    Private Sub DmsButton2_Click(sender As Object, e As System.EventArgs) Handles DmsButton2.Click
        '06/10/2016
        If dmsuser.HasPrivilege(IPrivilegeType.PartLocations) Then
            Using p As New frmViewPart(dms.data("Part", 1, 0, 0))
                p.ShowDialog()
            End Using
            dms.RefreshControls()
            LoadPart(0)
        End If
    End Sub

#End Region


    Private Sub GroupBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox1.Paint

    End Sub

End Class
