''' <summary>
''' Builds a "tmp" record through dms when the form loads, holding the model code in field 1 and an
''' empty field 2. The update button passes that record to the "WIN.VEHICLES.REPRICE" call to fill
''' DmsReport1 asynchronously. The menu items print the report, export it to CSV or close the form.
''' Each handler logs any exception through WriteDiagnostics instead of raising it.
''' </summary>
Public Class frmRepriceStock
    ''' <summary>
    ''' Held from the constructor until Load copies it into the tmp record.
    ''' </summary>
    Private _ModelCode As String

    Public Sub New(ByVal ModelCode As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _ModelCode = ModelCode
    End Sub

    Private Sub frmRepriceStock_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            dms.CreateRecordOnly("tmp")
            ' Field 1 carries the model code; field 2 is set to an empty string.
            dms.set_data("tmp", 1, 0, 0, _ModelCode)
            dms.set_data("tmp", 2, 0, 0, "")
        Catch ex As Exception
            ' If this fails, the form still opens.
            WriteDiagnostics("QualaVelParameters.frmRepriceStock.frmRepriceStock_Load - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Try
            DmsReport1.Print("")
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmRepriceStock.MenuItem2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmRepriceStock.MenuItem5_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub MenuItem4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        Try
            DmsReport1.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmRepriceStock.MenuItem4_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            ' The tmp record is read at click time.
            DmsReport1.PopulateCallAsync("WIN.VEHICLES.REPRICE", dms.get_record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmRepriceStock.btnUpdate_Click - Error: " & ex.Message, Nothing)

        End Try
    End Sub
End Class
