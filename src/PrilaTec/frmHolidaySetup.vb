' Maintains a list of holidays, each with a description, a payable flag and an optional pay type,
' stored as three parallel fields of the "Holidays" record. Load reads that record and the
' "PayTypes" record, then PopulateTable redraws the grid from the in-memory data. A row click
' remembers the row for Delete, a row selection opens the line editor, and Add appends a new
' holiday at the end. Each of these edits the in-memory fields and then redraws. Only Save writes
' "Holidays" back.
Imports DorleVo

Public Class frmHolidaySetup
    ''' <summary>
    ''' Position of the last clicked row, used by Delete. Rows are numbered from 1.
    ''' </summary>
    Dim _CurrentRow As Integer

    Private Sub frmHolidaySetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.createrecord("Holidays", "PROFILE.TABLES", "HOLIDAYS", DorleVo.clsDmsData.ReadAction.ReadRecord)
            dms.createrecord("PayTypes", "PROFILE.TABLES", "PAYROLL.TYPES", DorleVo.clsDmsData.ReadAction.ReadRecord)
            PopulateTable()

        Catch ex As Exception
            ' If loading fails, the error is logged and the form stays open with whatever data was
            ' read.
            WriteDiagnostics("frmHolidaySetup.vb_frmHolidaySetup_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub PopulateTable()
        Try
            Dim Payable As String
            Dim PayType As String

            With tblHoliday
                .ClearTable()
                .Cols = 3
                .ColHeaderDesc(1) = "Description"
                .ColHeaderDesc(2) = "Payable"
                .ColHeaderDesc(3) = "Pay Type"

                .ColWidth(1) = 80
                .ColWidth(2) = 10
                .ColWidth(3) = 20

                .resizeTable()

                ' The row count comes from field 1, the descriptions. Fields 2 and 3 are expected
                ' to have the same number of values.
                For X As Integer = 1 To dms.Dcount("Holidays", 1, 0)
                    ' Field 2 stores "1" for a payable holiday. Any other value, including empty,
                    ' shows as "no".
                    If dms.get_data("Holidays", 2, X, 0) = "1" Then
                        Payable = "yes"
                    Else
                        Payable = "no"
                    End If
                    ' An empty field 3 means no pay type, so the lookup is skipped.
                    If dms.get_data("Holidays", 3, X, 0) = "" Then
                        PayType = ""
                    Else
                        ' Field 3 holds a position in "PayTypes". For example, a value of 2 shows
                        ' the second value of the PayTypes' field 1.
                        PayType = dms.get_data("PayTypes", 1, dms.get_datanumeric("Holidays", 3, X, 0), 0)
                    End If

                    .AddRow(New String() {dms.get_data("Holidays", 1, X, 0), Payable, PayType}, False, False)
                Next X
            End With

        Catch ex As Exception
            WriteDiagnostics("frmHolidaySetup.vb_PopulateTable - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub tblHoliday_RowSelected(ByVal RowNo As Integer) Handles tblHoliday.RowSelected
        Try
            ' The dialog opens pre-filled with the row's current values. The payable flag is
            ' passed as a number.
            Dim HolidayLineForm As New frmHolidayLine(dms.get_data("Holidays", 1, RowNo, 0), dms.get_datanumeric("Holidays", 2, RowNo, 0), dms.get_data("Holidays", 3, RowNo, 0))
            If HolidayLineForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                dms.set_data("Holidays", 1, RowNo, 0, HolidayLineForm.Description)
                dms.set_data("Holidays", 2, RowNo, 0, HolidayLineForm.Payable)
                dms.set_data("Holidays", 3, RowNo, 0, HolidayLineForm.PayType)
            End If
            Try
                HolidayLineForm.Dispose()
                HolidayLineForm = Nothing
            Catch ex As Exception
            End Try


            ' The grid is redrawn whether the dialog was confirmed or cancelled.
            PopulateTable()

        Catch ex As Exception
            WriteDiagnostics("frmHolidaySetup.vb_tblHoliday_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub tblHoliday_RowClick(ByVal RowNo As Integer) Handles tblHoliday.RowClick
        Try
            _CurrentRow = RowNo
            ' Delete stays disabled until a row has been clicked, so _CurrentRow refers to a real
            ' row.
            btnDelete.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmHolidaySetup.vb_tblHoliday_RowClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' All three fields are deleted at the same position so that the parallel fields stay
            ' aligned.
            dms.Delete("Holidays", 1, _CurrentRow, 0)
            dms.Delete("Holidays", 2, _CurrentRow, 0)
            dms.Delete("Holidays", 3, _CurrentRow, 0)
            PopulateTable()
            ' This forces a fresh row click before the next delete, because positions shift after
            ' a removal.
            btnDelete.Enabled = False
        Catch ex As Exception
            WriteDiagnostics("frmHolidaySetup.vb_btnDelete_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            Dim _lineEnd As Integer

            ' The new position is one past the current count. For example, with 4 holidays the new
            ' one goes at 5.
            _lineEnd = dms.Dcount("Holidays", 1, 0) + 1

            Dim HolidayLineForm As New frmHolidayLine

            If HolidayLineForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                dms.set_data("Holidays", 1, _lineEnd, 0, HolidayLineForm.Description)
                dms.set_data("Holidays", 2, _lineEnd, 0, HolidayLineForm.Payable)
                dms.set_data("Holidays", 3, _lineEnd, 0, HolidayLineForm.PayType)
            End If
            Try
                HolidayLineForm.Dispose()
                HolidayLineForm = Nothing
            Catch ex As Exception
            End Try
            PopulateTable()

        Catch ex As Exception
            WriteDiagnostics("frmHolidaySetup.vb_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' "PayTypes" is never written by this form. Close runs only if the write does not
            ' throw.
            dms.WriteRecord("Holidays")
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmHolidaySetup.vb_btnSave_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

End Class
