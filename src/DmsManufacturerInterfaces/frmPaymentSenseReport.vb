' Lets a user pick one of four report types, fetches that report asynchronously through
' DmsPaymentSense for the user's branch, and binds the returned table to a grid. Because
' populateReport is an Async Sub, exceptions after its Await never reach the button handler's Try,
' so populateReport logs and reports them itself.
Imports DevExpress.XtraEditors
Imports DorleVo
Imports DorleVo.clsDmsData
Imports System.Windows.Forms
Imports DorleVo.DmsPaymentSense

Public Class frmPaymentSenseReport

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try
            populateReport()

        Catch ex As Exception
            WriteDiagnostics("frmPaymentSenseReport.btnReport_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Async Sub populateReport()
        Try

            Dim ReportType As String = ""

            ' Indexes 0 to 3 map to report codes; any other index, such as -1 with nothing
            ' selected, prompts and returns before any request.
            Select Case Me.rgpReportType.SelectedIndex
                Case 0
                    ReportType = "END_OF_DAY"
                Case 1
                    ReportType = "BANKING"
                Case 2
                    ReportType = "X_BALANCE"
                Case 3
                    ReportType = "Z_BALANCE"
                Case Else
                    DmsMsgbox("Please select a report type!", MsgBoxStyle.OkOnly, Nothing)
                    Exit Sub
            End Select

            Dim dmsPayment As DmsPaymentSense
            Dim response As Object

            dmsPayment = New DmsPaymentSense(dmsuser.BranchNo)

            response = Await dmsPayment.retrievePACReport(ReportType)

            ' Element 0 is a success flag and element 1 the DataTable; on false the grid silently
            ' keeps its previous data.
            If response(0) = True Then

                Dim _dt As DataTable

                _dt = response(1)

                Me.grdPaymentSenseReport.DataSource = _dt

            End If
        Catch ex As Exception
            WriteDiagnostics("frmPaymentSenseReport.populateReport - Error: " & ex.Message, Nothing)
            DmsMsgbox("Unable to retrieve the report: " & ex.Message, MsgBoxStyle.OkOnly, Nothing)
        End Try

    End Sub

End Class
