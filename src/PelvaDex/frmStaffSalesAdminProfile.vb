''' <summary>
''' Edits which vehicle options a sales profile can see or update. Load fills the report with the
''' profile's option rows, a row click cycles its access level, and Save sends every row back to the
''' server program. The first visit to the second tab reads the profile's VEHICLE.OPTIONS record
''' under lock, and Save later copies its third field into a fresh locked read and writes it.
''' </summary>
Public Class frmStaffSalesAdminProfile

    Private page2loaded As Boolean = False

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click

        ' The report, tabs and Save are enabled only when a profile is entered.
        If Not dms.data("Profile") = "" Then
            Me.DmsReport1.PopulateCallAsync("WIN.VEHICLE.OPTIONS.LOAD", dms.record("Profile"))
            XtraTabControl1.Enabled = True
            btnLoad.Enabled = False
            btnSave.Enabled = True
        End If

    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Dim Status As String
        Status = DmsReport1.Item(RowNo, 2)
        ' Each click advances column 2 from Not Displayed to View Only to View & Update, then
        ' back; any other text becomes Not Displayed.
        If Status = "Not Displayed" Then
            DmsReport1.Item(RowNo, 2) = "View Only"
        ElseIf Status = "View Only" Then
            DmsReport1.Item(RowNo, 2) = "View & Update"
        Else
            DmsReport1.Item(RowNo, 2) = "Not Displayed"
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim i As Integer
        btnSave.Enabled = False
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = dms.data("Profile")
        ' Record positions start at 1 but report rows start at 0, so position 1 holds row 0.
        For i = 1 To Me.DmsReport1.Splits(0).Rows.Count
            dms.data("tmp", 2, i) = Me.DmsReport1.Item(i - 1)
            dms.data("tmp", 3, i) = Me.DmsReport1.Item(i - 1, 2)
        Next
        dms.CallProg("WIN.VEHICLE.OPTIONS.SAVE", dms.record("tmp"))
        If page2loaded = True Then
            dms.createrecord("Options2", "PROFILE.TABLES", "VEHICLE.OPTIONS." & Me.dms.data("Profile"), DorleVo.clsDmsData.ReadAction.Lock)
            dms.data("Options2", 3) = dms.data("Options", 3)
            dms.WriteRecord("Options2")
            page2loaded = False
        End If
        DmsReport1.ClearReport()
        btnLoad.Enabled = True
        XtraTabControl1.SelectedTabPage = XtraTabPage1
    End Sub

    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        ' The flag allows the locked read only on the first switch to the second tab until Save
        ' clears it.
        If page2loaded = False Then
            If XtraTabControl1.SelectedTabPage Is XtraTabPage2 Then
                page2loaded = True
                dms.createrecord("Options", "PROFILE.TABLES", "VEHICLE.OPTIONS." & Me.dms.data("Profile"), DorleVo.clsDmsData.ReadAction.Lock)
            End If
        End If

    End Sub
End Class
