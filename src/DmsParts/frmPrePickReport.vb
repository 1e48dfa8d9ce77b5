''' <summary>
''' Sets up a "Report" record when the form loads, runs a report from it on request, and closes once
''' a row is picked so the caller can read JobNo. Load must run before the button, since the button
''' sends the record that Load fills.
''' </summary>
Public Class frmPrePickReport

    Private Sub frmPrePickReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            dms.CreateRecordOnly("Report")
            dms.data("Report", 1) = CStr(dmsuser.BranchNo)
            dms.data("Report", 2) = "1"
            ' Field 6 holds clsDmsData.Date plus 3. Fields 1 and 2 hold the user's branch number
            ' and a fixed "1".
            dms.data("Report", 6) = CStr(DorleVo.clsDmsData.Date + 3)

        Catch ex As Exception
            WriteDiagnostics("frmPrePickReport_frmPrePickReport_Load - Error: " & ex.Message)
        End Try

    End Sub




    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        Try
            ' The whole "Report" record is sent as the call's arguments.
            DmsReport.PopulateCallAsync("WIN.WORKS.RECEPTION.SCREEN", dms.record("Report"))

            With DmsReport.Splits(0)

                .DisplayColumns(0).Visible = False
                .DisplayColumns(7).Visible = False
                .DisplayColumns(11).Visible = False
                .DisplayColumns(12).Visible = False
                .DisplayColumns(13).Visible = False
                .DisplayColumns(14).Visible = False
                .DisplayColumns(15).Visible = False
                .DisplayColumns(16).Visible = False
            End With


        Catch ex As Exception
            WriteDiagnostics("frmPrePickReport_btnReport_Click - Error: " & ex.Message)
        End Try

    End Sub
    Private _JobNo As String
    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport.RowSelected
        Try
            ' Joins column 1 of the chosen row with the branch from field 1, so "1234" at branch
            ' "5" gives "1234.5".
            _JobNo = DmsReport.Item(RowNo, 1) & "." & dms.data("Report", 1)
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPrePickReport_DmsReport1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Stays Nothing if the form closes without a row being selected.
    ''' </summary>
    Public ReadOnly Property JobNo() As String
        Get
            Return _JobNo
        End Get
    End Property
End Class
