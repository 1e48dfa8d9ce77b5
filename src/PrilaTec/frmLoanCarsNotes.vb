''' <summary>
''' Shows a loan car's history in a table and displays the stored note of whichever row is clicked.
''' On load the five column headings are set, then GetData passes CarId to WIN.LOANCARS.GETNOTES. It
''' adds one table row per returned record and appends each record's note to _notes in the same
''' order, which is how row clicks find their note. CarId must be set before the form loads.
''' </summary>
Public Class frmLoanCarsNotes
    Inherits TalvoTia.frmDmsBase

    Public CarId As String
    Private ReadOnly _notes As New Collection

    Private Sub frmLoanCarsNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            WriteDiagnostics("frmLoanCarsNotes_Load...")
            
            DoHeads()

            GetData()

        Catch ex As Exception
            WriteDiagnostics("frmLoanCarsNotes_frmLoanCarsNotes_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTable1_RowClick(ByVal RowNo As Integer) Handles DmsTable1.RowClick
        Try
            ' _notes is a 1-based Collection, so a RowNo outside 1 to its count throws, and that
            ' error is only logged.
            dms.data("notes") = _notes(RowNo)
            dms.RefreshControls()
            
        Catch ex As Exception
            WriteDiagnostics($"Error on row select [{RowNo:00}]: {ex.Message}")
        End Try
    End Sub

    Private Sub DoHeads()
        Try
            With DmsTable1
                .ColHeaderDesc(1) = "Job No"
                .ColHeaderDesc(2) = "Date Out"
                .ColHeaderDesc(3) = "Date In"
                .ColHeaderDesc(4) = "Action"
                .ColHeaderDesc(5) = "Status"
            End With

        Catch ex As Exception
            WriteDiagnostics("Error setting table headings: " & ex.Message)
        End Try
    End Sub

    Private Sub GetData()
        WriteDiagnostics("Obtaining notes, calling WIN.LOANCARS.GETNOTES...")

        ' The args and res records are created only when missing, so later loads reuse them.
        If Not dms.RecordExists("args") Then dms.CreateRecordOnly("args")
        If Not dms.RecordExists("res") Then dms.CreateRecordOnly("res")

        Try
            dms.data("args") = CarId
            dms.record("res") = dms.CallProg("WIN.LOANCARS.GETNOTES", dms.record("args"))

            ' Records are split on AM marks and fields on VM marks. A record with fewer than six
            ' fields throws on indexing, which ends the loop and keeps the rows already added.
            Dim records As String() = dms.record("res").StringVal.Split(DorleVo.clsDmsData.AM)

            For Each method As String In records
                Dim fields As String() = method.Split(DorleVo.clsDmsData.VM)
                Dim is_loaned As String
                ' Status flag: "1" gives With Customer, "0" gives Allocated, and any other value,
                ' empty included, gives Returned.
                Select Case fields(4)
                    Case "1"
                        is_loaned = "With Customer"
                    Case "0"
                        is_loaned = "Allocated"
                    Case Else
                        is_loaned = "Returned"
                End Select
                ' Job No comes from fields(2) with everything from the first dot onward dropped,
                ' so "1234.2" shows as "1234".
                DmsTable1.AddRow( {fields(2).Split("."c)(0), fields(0), fields(1), fields(3), is_loaned}, False, False)
                fields(5) = fields(5).Replace(DorleVo.clsDmsData.VM, "û")
                _notes.Add(fields(5))
            Next

            
        Catch ex As Exception
            WriteDiagnostics($"Error getting notes: {ex.Message}")
        End Try
    End Sub

End Class
