''' <summary>
''' Lists the loan car notes for the car in CarId. On load it labels five table columns, then passes
''' CarId to the host program WIN.LOANCARS.GETNOTES. Each attribute of the reply becomes one table
''' row, and that row's note text is kept in _notes in the same order. Clicking a row puts that note
''' into the "notes" record and refreshes the bound controls, so CarId must be set before the form
''' loads.
''' </summary>
Public Class frmLoanCarsNotesTablet
    Public CarId As String
    Private ReadOnly _notes As New Collection
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        dms = New DorleVo.clsDmsData
        dmsuser = New DmsObjects.User(False)
    End Sub
    Private Sub frmLoanCarsNotesTablet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            DoHeads()
            GetData()
        Catch
        End Try
    End Sub

    Private Sub tblLoanCarsNotes_RowClick(RowNo As Integer) Handles tblLoanCarsNotes.RowClick
        Try
            ' A Collection counts from 1, so RowNo 1 returns the first note added; an out-of-range
            ' RowNo throws and is silently ignored.
            dms.Data("notes", 1) = _notes(RowNo)
            dms.RefreshControls()
        Catch
        End Try
    End Sub

    Private Sub DoHeads()
        Dim tbl = tblLoanCarsNotes
        Try
            tbl.ColHeaderDesc(1) = "Job No"
            tbl.ColHeaderDesc(2) = "Date Out"
            tbl.ColHeaderDesc(3) = "Date In"
            tbl.ColHeaderDesc(4) = "Action"
            tbl.ColHeaderDesc(5) = "Status"
        Catch ex As Exception
            WriteDiagnostics("Error setting table headings: " & ex.Message)
        End Try
    End Sub
    Private Sub GetData()
        WriteDiagnostics("Obtaining notes, calling WIN.LOANCARS.GETNOTES...")
        ' Both records must exist before the Data and record assignments below use them.
        If Not dms.RecordExists("args") Then
            dms.CreateRecordOnly("args")
        End If
        If Not dms.RecordExists("res") Then
            dms.CreateRecordOnly("res")
        End If
        Try
            dms.Data("args", 1) = CarId
            dms.record("res") = dms.CallProg("WIN.LOANCARS.GETNOTES", dms.record("args"))
            Dim jcs() = dms.record("res").StringVal.Split(DorleVo.clsDmsData.AM)
            For x = 0 To jcs.Length() - 1
                Dim Fields() = jcs(x).Split(DorleVo.clsDmsData.VM)
                Dim status As String
                ' Status code "1" shows "With Customer" and "0" shows "Allocated"; any other
                ' value, empty included, shows "Returned".
                Select Case Fields(4)
                    Case "1"
                        status = "With Customer"
                    Case "0"
                        status = "Allocated"
                    Case Else
                        status = "Returned"
                End Select
                ' The job number keeps only the text before the first dot, so "1234.2" shows as
                ' "1234".
                tblLoanCarsNotes.AddRow(New String() {Fields(2).Split(".")(0), Fields(0), Fields(1), Fields(3), status}, False, False)
                Fields(5) = Fields(5).Replace(DorleVo.clsDmsData.VM, "û")
                _notes.Add(Fields(5))
            Next
        Catch ex As Exception
            WriteDiagnostics("Error getting notes: " & ex.Message)
        End Try
    End Sub
End Class
