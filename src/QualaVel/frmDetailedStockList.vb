' Shows a detailed stock report in a table filled by the server call "WIN.DETAILED.STOCK.LIST",
' with a scratch parameter record "tmpRecord" as its input. RefreshData builds that record from
' the UnsoldOnly and ReservedOnly flags, which the two menu toggles set. It runs on load, from the
' refresh menu and every ten minutes from Timer1. Selecting a row opens a vehicle status window
' for that stock number, and the menu can export the table to CSV or XML.
Imports System
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms
Imports TalvoTia.frmDmsBase
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DevExpress.XtraEditors
Imports DmsObjects
Friend Class frmDetailedStockList
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Set by the mnuUnsold toggle; when True, RefreshData writes "1" into field 2 of the parameter
    ''' record.
    ''' </summary>
    Private UnsoldOnly As Boolean = False
    ''' <summary>
    ''' Set by the mnuReservedOnly toggle; when True, RefreshData writes "1" into field 3 of the
    ''' parameter record.
    ''' </summary>
    Private ReservedOnly As Boolean = False
    ''' <summary>
    ''' Stays True until the first RefreshData passes its populate step; it drives the third
    ''' PopulateCallAsync argument and the one-time sort.
    ''' </summary>
    Private FirstLoad As Boolean = True

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
        dms.createrecord("tmpRecord", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
        ' Prepares the scratch parameter record with field 2 at "0" before the form loads.
        dms.set_data("tmpRecord", 2, 0, 0, "0")
    End Sub



    Private Sub frmDetailedStockList_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            ' 600000 ms is ten minutes between automatic refreshes.
            Timer1.Interval = 600000
            Timer1.Start()
            Call RefreshData()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmDetailedStockList_Load Error :" & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub tblReport_RowSelected(ByVal RowNo As Integer) Handles tblReport.RowSelected
        ' Appends the user's branch to the row's stock number, so "A123" at branch 4 becomes
        ' "A123.4".
        Dim StockNo As String = tblReport(RowNo, "Stock No") & "." & dmsuser.BranchNo
        Dim VehicleStatusView As New FrmViewVehicleStatus(StockNo)
        VehicleStatusView.Show()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            RefreshData()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmDetailedStockList_btnRefresh_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub mnuUnsold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUnsold.Click
        Try
            ' Flipping the check does not refresh; the new filter applies at the next manual or
            ' timed refresh.
            mnuUnsold.Checked = Not mnuUnsold.Checked
            UnsoldOnly = mnuUnsold.Checked()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmDetailedStockList_mnuUnsold_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tblReport.Click

    End Sub

    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRefresh.Click
        Try
            RefreshData()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmDetailedStockList_mnuRefresh_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub mnuReservedOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReservedOnly.Click
        Try
            mnuReservedOnly.Checked = Not mnuReservedOnly.Checked
            ReservedOnly = mnuReservedOnly.Checked()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmDetailedStockList_mnuReservedOnly_Click Error :" & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub mnuExportCsv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExportCsv.Click
        Try
            SaveFileDialog1.Filter = "CSV Files | *.csv"
            ' The shared dialog's filter is reset before each show, because CSV and XML export
            ' both use it; nothing is exported if the user cancels.
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                tblReport.ExportCsv()
                If DmsMsgbox("View Exported File?", MsgBoxStyle.YesNo, Nothing) = MsgBoxResult.Yes Then
                    Process.Start(SaveFileDialog1.FileName)
                End If

            End If
        Catch ex As Exception
            DmsMsgbox("Error: " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
            WriteDiagnostics("QualaVel.Reports.frmDetailedStockList_mnuExportCsv_Click Error :" & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            RefreshData()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmDetailedStockList_Timer1_Tick Error :" & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub mnuExportXml_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExportXml.Click
        Try
            SaveFileDialog1.Filter = "XML Files | *.xml"
            If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
                tblReport.ExportXml()
                If DmsMsgbox("View Exported File?", MsgBoxStyle.YesNo, Nothing) = MsgBoxResult.Yes Then
                    Process.Start(SaveFileDialog1.FileName)
                End If
            End If
        Catch ex As Exception
            DmsMsgbox("Error: " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
            WriteDiagnostics("QualaVel.Reports.frmDetailedStockList_Timer1_Tick Error :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Async Sub RefreshData()
        Try
            ' Stopping the timer keeps a tick from starting a second refresh while the await is
            ' pending; it restarts at the end, so the ten minutes count from the end of a refresh.
            Timer1.Stop()
            ' Brings the menu checks back in line with the stored flags.
            mnuUnsold.Checked = UnsoldOnly
            mnuReservedOnly.Checked = ReservedOnly
            tblReport.FetchRowStyles = True
            tblReport.AlternatingRows = False
            ' The record is rebuilt on each refresh before its fields are set; field 1 is always
            ' "1", and fields 2 and 3 are written only when their flags are True.
            dms.createrecord("tmpRecord", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
            dms.set_data("tmpRecord", 1, 0, 0, "1")
            If UnsoldOnly = True Then
                dms.set_data("tmpRecord", 2, 0, 0, "1")
            End If
            If ReservedOnly = True Then
                dms.set_data("tmpRecord", 3, 0, 0, "1")
            End If
            Try
                ' The third argument is False on the first load and True afterwards; a failure
                ' here is shown to the user and the refresh carries on.
                Await tblReport.PopulateCallAsync("WIN.DETAILED.STOCK.LIST", dms.record("tmpRecord"), Not FirstLoad)
            Catch
                DmsMsgbox("Error refreshing table. Err=" & Err.Description, MsgBoxStyle.OkOnly, Nothing)
            End Try


            ' Sorting by "Stock No" happens only once, after the first load; later refreshes skip
            ' this step.
            If FirstLoad = True Then
                Try
                    tblReport.SourceDataView.Sort = "Stock No"
                Catch
                    DmsMsgbox("error = " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
                End Try
            End If
            ' Cleared even when populating failed, since that error is caught above.
            FirstLoad = False
            Timer1.Start()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmDetailedStockList_RefreshData Error :" & ex.Message, Nothing)
        End Try
    End Sub

End Class
