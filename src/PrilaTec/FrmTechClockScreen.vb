' Shows a touch screen of technician tiles and opens a clock-in, clock-off-job or clock-on-job
' dialog when a tile is tapped. On first show the grid is loaded and Timer1 is started, and each
' tick reloads it. A tile click builds a Technician from the clicked row's cells and hands it to
' DisplayTech. DisplayTech picks the dialog and reloads the screen once the dialog closes.
Imports DevExpress.XtraGrid.Views.Tile
Imports DevExpress.XtraGrid.Views.Tile.ViewInfo
Imports DevExpress.XtraGrid.Views.Base
Public Class FrmTechClockScreen
    Inherits TalvoTia.frmDmsBase
    Dim _timer As Threading.Timer
    Private Sub DisplayTech(ByVal tech As Technician)
        Try
            ' Absent comes from the tile's "Time in" text, so such technicians are sent to clock
            ' in before any job work.
            If tech.Absent = True Then
                Dim FrmTech As New frmTechniciansClockIn(tech.TechnicianNo)
                FrmTech.ShowDialog()
                PopulateScreen()
                Try
                    FrmTech.Dispose()
                    FrmTech = Nothing
                Catch ex As Exception

                End Try

            Else
                ' Only field 1, the technician number, is sent to the server program, and its
                ' reply replaces the "Technician" record.
                dms.CreateRecordOnly("tmp")
                dms.CreateRecordOnly("Technician")
                dms.data("tmp", 1, 0, 0) = tech.TechnicianNo
                dms.record("Technician") = dms.CallProg("WIN.WORKS.VERIFY.TECHNICIAN", dms.record("tmp"))
                ' A non-empty field 6 in the reply is passed to the clock-off dialog as the job to
                ' stop; an empty one leads to clock-on instead.
                If dms.data("Technician", 6, 0, 0) <> "" Then
                    Dim FrmTech As New frmTechniciansClockOffJob(dms.data("Technician", 6, 0, 0), tech.TechnicianNo, False)
                    FrmTech.ShowDialog()
                    Try
                        FrmTech.Dispose()
                        FrmTech = Nothing
                    Catch ex As Exception

                    End Try
                    PopulateScreen()
                Else
                    Dim FrmTech As New frmTechniciansClockOnJob(tech.TechnicianNo, False)
                    FrmTech.ShowDialog()
                    Try
                        FrmTech.Dispose()
                        FrmTech = Nothing
                    Catch ex As Exception

                    End Try
                    PopulateScreen()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansTouchScreen2.vb_TechSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_TCardClicked(sender As Object, e As EventArgs) Handles DmsReport1.TCardClicked

        Try
            ' A sender that is not a TileView leaves tileView Nothing, so the next line throws and
            ' the Catch below logs it.
            Dim tileView As TileView = TryCast(sender, TileView)
            ' MousePosition is in screen coordinates and must be converted to the grid's client
            ' coordinates for the hit test.
            Dim pt As Point = tileView.GridControl.PointToClient(MousePosition)

            Dim hi As TileViewHitInfo = tileView.CalcHitInfo(pt)
            ' A click on empty space between tiles has no ItemInfo and does nothing.
            If Not hi.ItemInfo Is Nothing Then
                Dim t As New Technician
                With t
                    .TechnicianNo = tileView.GetRowCellValue(hi.RowHandle, "No")

                    .TechnicianName = tileView.GetRowCellValue(hi.RowHandle, "Name")
                    ' For example, "NOT IN" gives Absent = True and leaves the job fields unset;
                    ' DisplayTech reads only TechnicianNo and Absent.
                    If tileView.GetRowCellValue(hi.RowHandle, "Time in") = "ABSENT" Or tileView.GetRowCellValue(hi.RowHandle, "Time in") = "NOT IN" Then
                        .Absent = True
                    Else
                        .Absent = False
                        ' A numeric "Current job" such as "1234" fills the job fields; any other
                        ' text is kept as the non-productive status.
                        If IsNumeric(tileView.GetRowCellValue(hi.RowHandle, "Current job")) = True Then
                            .CurrentJobNo = tileView.GetRowCellValue(hi.RowHandle, "Current job")
                            .CurrentJobStart = tileView.GetRowCellValue(hi.RowHandle, "Time on")
                            .TimeText = "Time : " & tileView.GetRowCellValue(hi.RowHandle, "Time Taken") & "/" & tileView.GetRowCellValue(hi.RowHandle, "Time Allocated")
                            .NonProductiveStatus = ""
                            .JobStatus = tileView.GetRowCellValue(hi.RowHandle, "Sub Status")
                        Else
                            .CurrentJobNo = ""
                            .CurrentJobStart = ""
                            .NonProductiveStatus = tileView.GetRowCellValue(hi.RowHandle, "Current job")
                        End If

                    End If
                End With

                DisplayTech(t)
            End If
        Catch ex As Exception
            WriteDiagnostics("FrmTechClockScreen.vb_TCardClicked - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        PopulateScreen()
    End Sub

    ''' <summary>
    ''' The grid is filled once before the timer starts, so the screen isn't blank until the first
    ''' tick.
    ''' </summary>
    Private Sub FrmTechClockScreen_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        PopulateScreen()
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' As an Async Sub, callers such as DisplayTech and the timer return before the reload
    ''' finishes. Errors raised while awaiting are still caught here.
    ''' </summary>
    Public Async Sub PopulateScreen()
        Try
            dms.CreateRecordOnly("TMP")
            dms.data("TMP", 1, 0, 0) = dmsUser.BranchNo
            dms.data("TMP", 2, 0, 0) = 0
            Await DmsReport1.PopulateCallAsync("WIN.WORKS.NEW.TECHS.SCREEN", dms.record("TMP"), False)
            ' The tile view is set as the main view again after each load, together with its
            ' top-left content alignment.
            DmsReport1.GridControl1.MainView = DmsReport1.TechTcard
            DmsReport1.TechTcard.OptionsTiles.HorizontalContentAlignment = DevExpress.Utils.HorzAlignment.Near
            DmsReport1.TechTcard.OptionsTiles.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Top
        Catch ex As Exception
            WriteDiagnostics("FrmTechClockScreen.vb_PopulateScreen - Error: " & ex.Message, Nothing)
        End Try

    End Sub
End Class
