''' <summary>
''' Edits the finance rates held in one parameters record. The constructor reads that record, keyed
''' by the finance reference, and also stores the company name in a separate record. On load, and
''' after each edit, Populate fills the credit protection grid from fields 10 and 11. Adding or
''' selecting a row opens frmEditCPI on the record, takes back its FinanceRates as the new record,
''' and redraws the grid. Update writes the record and closes the form, and each handler's errors go
''' to WriteDiagnostics.
''' </summary>
Public Class frmMainFinanceRates
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal FinRef As String, ByVal CompanyName As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.
        Call dms.CreateRecordOnly("Name")
        Call dms.set_data("Name", 1, 0, 0, CompanyName)
        ' The record is read immediately, so the grid has data by the time Load runs, and
        ' WriteRecord later saves it under the same "Finance" name.
        Call dms.createrecord("Finance", "PARAMETERS", "FINANCE." & FinRef, DorleVo.clsDmsData.ReadAction.ReadRecord)

    End Sub
    Private Sub frmMainFinanceRates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Call Me.Populate()

        Catch ex As Exception
            Call WriteDiagnostics("QualaVelParameters.frmMainFinanceRates.frmMainFinanceRates_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        Try
            Call dms.WriteRecord("Finance")

            ' Close runs only if WriteRecord did not throw, so a failed write leaves the form open
            ' with its edits.
            Call Me.Close()

        Catch ex As Exception
            Call WriteDiagnostics("QualaVelParameters.frmMainFinanceRates.btnUpdate_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub tabRates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabRates.Click

    End Sub
    Private Sub btnAddCPI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCPI.Click
        Try

            ' The new insurer number is one past the current count, so with three entries the
            ' dialog receives 4.
            Dim nNewInsurer As Integer = dms.Dcount("Finance", 10, 0) + 1

            Dim f As New frmEditCPI(dms.record("Finance"), nNewInsurer)

            f.ShowDialog()


            ' The edited copy replaces the form's record, so the next WriteRecord saves whatever
            ' the dialog returned.
            dms.record("Finance") = f.FinanceRates

            Call Populate()

        Catch ex As Exception

            Call WriteDiagnostics("QualaVelParameters.frmMainFinanceRates.btnAddCPI_Click - Error: " & ex.Message)

        End Try
    End Sub
    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles rptCPI.RowSelected
        Try

            ' RowNo plus one is used as the insurer number, the same numbering the Add button extends.
            Dim f As New frmEditCPI(dms.record("Finance"), RowNo + 1)

            f.ShowDialog()


            dms.record("Finance") = f.FinanceRates

            Call Populate()

        Catch ex As Exception

            Call WriteDiagnostics("QualaVelParameters.frmMainFinanceRates.DmsReport1_RowSelected - Error: " & ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Errors here are logged and not rethrown, so the add and select handlers continue normally
    ''' after a failed refresh.
    ''' </summary>
    Private Sub Populate()

        Try
            'Credit protection grid
            Call rptCPI.PopulateToDynArray(dms.record("Finance"), New Integer() {10, 11}, New String() {"Description", "Rate"}, New String() {"100", "R100"})

        Catch ex As Exception
            Call WriteDiagnostics("QualaVelParameters.frmMainFinanceRates.Populate - Error: " & ex.Message)
        End Try
    End Sub
End Class
