' Shows a job card's faulty-part lines in a four-column table and lets the user set each line's CF
' code. The constructor stores the given job card as the "JobCard" record, and loading the form
' fills the table from that record. Selecting a row opens a code-entry dialog, writes the returned
' code into field 136 at that row's position, raises UpdateJobCard and repopulates the table.
Imports PrideRel
Imports DorleVo
Public Class frmRenaultClockOff
    Inherits TalvoTia.frmDmsBase

    Public Event UpdateJobCard(ByVal Amc As String, ByVal Data As String)

    Public Sub New(ByVal jobcard As DynamicArray)
        InitializeComponent()
        dms.CreateRecordOnly("JobCard")
        dms.record("JobCard") = jobcard
    End Sub
    Private Sub frmRenaultClockOff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        populateTable()
    End Sub

    Private Sub populateTable()
        Try
            ' Field 56 sets the row count, and fields 58, 57 and 136 are read at the same value
            ' positions, from 1 upward.
            Dim FaultyPartLines As Integer = dms.Dcount("JobCard", 56, 0)
            With Me.DmsTable1
                .Cols = 4
                .ColHeaderDesc(1) = "Part No"
                .ColWidth(1) = 100
                .ColHeaderDesc(2) = "Description"
                .ColWidth(2) = 100
                .ColHeaderDesc(3) = "Qty"
                .ColWidth(3) = 80
                .ColJustification(3) = HorizontalAlignment.Right
                .ColHeaderDesc(4) = "CF Code"
                .ColWidth(4) = 80
                .resizeTable()

                For i As Integer = 1 To FaultyPartLines
                    .AddRow(New String() {dms.data("JobCard", 56, i, 0), dms.data("JobCard", 58, i, 0), dms.data("JobCard", 57, i, 0),
                                          dms.data("JobCard", 136, i, 0)}, False, False)
                Next
            End With

        Catch ex As System.Exception
            WriteDiagnostics("frmRenaultClockOff_populateTable - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Dim enterCodeForm As New frmRenaultEnterCFCode(dms.data("JobCard", 56, RowNo, 0), dms.data("JobCard", 58, RowNo, 0),
                                                       dms.data("JobCard", 57, RowNo, 0), dms.data("JobCard", 136, RowNo, 0))
        enterCodeForm.ShowDialog()
        ' The dialog's CfCode is stored however the dialog was closed.
        dms.data("JobCard", 136, RowNo, 0) = enterCodeForm.CfCode

        ' The field number 136 is passed as the Amc argument, with the field data read at value
        ' index 0.
        RaiseEvent UpdateJobCard(136, dms.data("JobCard", 136, 0, 0))

        populateTable()
        Try
            enterCodeForm.Dispose()
        Catch
        End Try
        enterCodeForm = Nothing
    End Sub
End Class
