''' <summary>
''' Lists spooler jobs in a four-column table on load and prints a job when its row is selected.
''' Each printed job is read again from DMS.SPOOLER by the number shown in its row.
''' </summary>
Friend Class frmSpooler

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click

        Try

            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmSpooler_MenuItem3_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub frmSpooler_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            PopulateJobs()

        Catch ex As Exception
            WriteDiagnostics("frmSpooler_frmSpooler_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub PopulateJobs()

        ' Both records are read before the Try, so a failure here is not caught by this method's
        ' handler but reaches frmSpooler_Load's Try, whose message names the load step instead.
        dms.CreateRecord("Jobs", "DMS.SPOOLER", "CONTROL", DorleVo.clsDmsData.ReadAction.Dirty)
        dms.CreateRecord("StaffList", "PROFILE.TABLES", "6", DorleVo.clsDmsData.ReadAction.Dirty)

        Try

            With DmsTable1

                .Cols = 4
                .ColHeaderDesc(1) = "Job No"
                .ColWidth(1) = "100"
                .ColHeaderDesc(2) = "Owner"
                .ColWidth(2) = "200"
                .ColHeaderDesc(3) = "Date Created"
                .ColWidth(3) = "150"
                .ColHeaderDesc(4) = "Time Created"
                .ColWidth(4) = "150"
                .ResizeTable()

                Dim intRow As Integer
                For intRow = 1 To dms.Dcount("Jobs")


                    ' The owner column uses field 2 of each job as a row number into StaffList
                    ' field 1; for example, a job whose field 2 is 3 shows the third staff entry.
                    DmsTable1.AddRow(New String() { _
                                     dms.data("Jobs", 1, intRow), _
                                     dms.data("StaffList", 1, CInt(dms.datanumeric("Jobs", 2, intRow))), _
                                     dms.dataDate("Jobs", 3, intRow), _
                                     dms.dataTime("Jobs", 4, intRow)}, False, False)

                Next

            End With

        Catch ex As Exception
            WriteDiagnostics("frmSpooler_PopulateJobs - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected

        Try

            Dim Print As New DorleVo.DmsPrint
            ' Column 1 holds the job number added in PopulateJobs, so it serves as the record key;
            ' this read uses ReadAction.Update rather than Dirty.
            dms.CreateRecord("PrintJob", "DMS.SPOOLER", DmsTable1.data(RowNo, 1, 1), DorleVo.clsDmsData.ReadAction.Update)
            Print.PrintReport(dms.record("PrintJob").StringVal, True)

        Catch ex As Exception
            WriteDiagnostics("frmSpooler_DmsTable1_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub
End Class
