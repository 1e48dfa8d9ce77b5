' Edits one branch's workshop settings. On load, the shift and daily MOT limit parameter records
' are read with locks, and OK writes them back and then runs the diary calculation program. Bank
' holidays for the current year and the open days are fetched from server programs and copied into
' DataTables bound to two grids, where only the closed flag can be edited; each grid has its own
' save button. Every server exchange builds a record through the shared dms object and passes it
' to CallProg, and errors are logged or shown instead of being raised.
Imports DorleVo
Public Class frmWorkshopShifts
#Region "Variable Definitions"

    ''' <summary>
    ''' Set once by PopulateBankHolidays to the default view of the "Data" table, and used as the
    ''' bank holiday grid's data source.
    ''' </summary>
    Private _dvBankHolidays As DataView
    ''' <summary>
    ''' Holds only the "Data" table; calling Tables.Add("Data") a second time on the same form would
    ''' throw a duplicate name exception.
    ''' </summary>
    ReadOnly _dsBankHolidays As New DataSet
    Private _dvOpenDays As DataView
    ReadOnly _dsOpenDays As New DataSet

#End Region

#Region "Form Events"

    Private Sub frmWorkshopShifts_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Both records are keyed by branch number and read with ReadLock, and btnOk_Click
            ' later writes them back under the same names.
            dms.createrecord("Shift", "PARAMETERS", "NEW.WORKS.SHIFTS." & dmsuser.BranchNo, clsDmsData.ReadAction.ReadLock)
            dms.createrecord("LimitMOTs", "PARAMETERS", "MOT.DAILY.LIMIT." & dmsuser.BranchNo, clsDmsData.ReadAction.ReadLock)
            ' An empty or "0" limit hides the MOT number box and its label; the MOTLimit check box
            ' state is not changed here.
            If dms.data("LimitMOTs", 1, 0, 0) = "" Or dms.data("LimitMOTs", 1, 0, 0) = "0" Then
                MOTNumberBox.Enabled = False
                MOTNumberBox.Visible = False
                MOTLabel.Visible = False
            End If
            PopulateBankHolidays()
            PopulateOpenDays()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopShifts.vb_frmWorkshopShifts_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "Button Events"

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try
            ' The parameter records are written before the diary program is called with the branch
            ' number in field 1 of a temporary record.
            dms.WriteRecord("Shift")
            dms.WriteRecord("LimitMOTs")
            dms.CreateRecordOnly("TMP")
            dms.data("TMP", 1, 0, 0) = dmsuser.BranchNo
            dms.CallProg("WIN.WORKS.CALCULATE.DIARY", dms.record("TMP"))
            ' Reached only on success; on an error the form stays open and the error is logged
            ' and shown.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopShifts.vb_btnOk_Click - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Information, "Workshop Shifts")
        End Try
    End Sub

    ''' <summary>
    ''' The number box and label are shown and enabled only while MOTLimit is checked.
    ''' </summary>
    Private Sub MOTLimit_CheckedChanged(sender As Object, e As EventArgs) Handles MOTLimit.CheckedChanged
        Select Case MOTLimit.Checked
            Case True
                MOTNumberBox.Enabled = True
                MOTNumberBox.Visible = True
                MOTLabel.Visible = True
            Case False
                MOTNumberBox.Enabled = False
                MOTNumberBox.Visible = False
                MOTLabel.Visible = False
        End Select
    End Sub

    Private Sub PopulateBankHolidays()
        Try
            'BANK HOLIDAYS
            dms.CreateRecordOnly("BankHolidays")
            dms.data("BankHolidays", 1, 0, 0) = dmsuser.BranchNo
            ' Field 2 sends the current year, so the grid shows only that year's holidays.
            dms.data("BankHolidays", 2, 0, 0) = DateTime.Now.Year
            ' The reply replaces the request record, and its attributes are then read as rows.
            dms.record("BankHolidays") = (dms.CallProg("WIN.GET.BANK.HOLIDAYS", dms.record("BankHolidays")))
            Dim NumBankHols As Integer = dms.Dcount("BankHolidays", 0, 0)
            Dim bankholDataTable As DataTable = _dsBankHolidays.Tables.Add("Data")
            bankholDataTable.Columns.Add("Holiday", GetType(System.String))
            bankholDataTable.Columns.Add("Date", GetType(String))
            bankholDataTable.Columns.Add("Closed?", GetType(System.Boolean))
            bankholDataTable.AcceptChanges()
            Dim dr As DataRow
            Dim count As Integer
            ' Rows start at attribute 3, with values 1 to 3 holding name, date and closed flag; a
            ' count of 5 gives three rows, and a count below 3 gives an empty grid.
            For count = 3 To NumBankHols
                dr = bankholDataTable.NewRow()
                dr("Holiday") = dms.data("BankHolidays", count, 1, 0)
                dr("Date") = dms.data("BankHolidays", count, 2, 0)
                ' CBool throws on text that is neither numeric nor True/False, and the catch then
                ' shows the message before the grid is bound.
                dr("Closed?") = CBool(dms.data("BankHolidays", count, 3, 0))
                bankholDataTable.Rows.Add(dr)
            Next
            _dvBankHolidays = _dsBankHolidays.Tables("Data").DefaultView
            With rptBankHolidays
                .DataSource = _dvBankHolidays
                .DataMember = "Data"
                .Splits(0).DisplayColumns(0).Width = 80
                .Splits(0).DisplayColumns(1).Width = 80
                .Splits(0).DisplayColumns(2).Width = 80
                .EditColumn(0, False)
                .EditColumn(1, False)
                ' Only the Closed? column can be edited, so names and dates go back to the server
                ' exactly as they were read.
                .EditColumn(2, True)
            End With
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Information, "Bank Holidays")
        End Try
    End Sub

    Private Sub btnBankHolSave_Click(sender As Object, e As EventArgs) Handles btnBankHolSave.Click
        Try
            btnBankHolSave.Enabled = False
            dms.CreateRecordOnly("SaveBankHols")
            ' The layout is transposed compared with the read: grid row i becomes value i+1 of
            ' attributes 1, 2 and 3, so two rows fill values 1 and 2 of each attribute.
            For i As Integer = 0 To rptBankHolidays.DataRowCount - 1
                dms.data("SaveBankHols", 1, i + 1, 0) = rptBankHolidays.Item(i, 0)
                dms.data("SaveBankHols", 2, i + 1, 0) = rptBankHolidays.Item(i, 1)
                dms.data("SaveBankHols", 3, i + 1, 0) = rptBankHolidays.Item(i, 2)
            Next
            ' Year and branch follow in attributes 4 and 5, after the three value columns.
            dms.data("SaveBankHols", 4, 0, 0) = DateTime.Now.Year
            dms.data("SaveBankHols", 5, 0, 0) = dmsuser.BranchNo
            dms.record("SaveBankHols") = dms.CallProg("WIN.SET.BANK.HOLIDAYS", dms.record("SaveBankHols"))
            ' The button is re-enabled on both the success and the error path, so a failed save
            ' can be retried.
            btnBankHolSave.Enabled = True
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Information, "Bank Holidays")
            btnBankHolSave.Enabled = True
        End Try
    End Sub

    Private Sub PopulateOpenDays()
        Try
            'OPEN DAYS
            dms.CreateRecordOnly("OpenDays")
            dms.data("OpenDays", 1, 0, 0) = dmsuser.BranchNo
            dms.record("OpenDays") = (dms.CallProg("WIN.WORKS.DIARY.OPEN.DAYS.GET", dms.record("OpenDays")))
            ' Same layout as the bank holidays reply, but the request carries only the branch and
            ' no year.
            Dim NumOpenDays As Integer = dms.Dcount("OpenDays", 0, 0)
            Dim opendaysDataTable As DataTable = _dsOpenDays.Tables.Add("Data")
            opendaysDataTable.Columns.Add("Day", GetType(System.String))
            opendaysDataTable.Columns.Add("Date", GetType(String))
            opendaysDataTable.Columns.Add("Closed?", GetType(System.Boolean))
            opendaysDataTable.AcceptChanges()
            Dim dr As DataRow
            Dim count As Integer
            For count = 3 To NumOpenDays
                dr = opendaysDataTable.NewRow()
                dr("Day") = dms.data("OpenDays", count, 1, 0)
                dr("Date") = dms.data("OpenDays", count, 2, 0)
                dr("Closed?") = CBool(dms.data("OpenDays", count, 3, 0))
                opendaysDataTable.Rows.Add(dr)
            Next
            _dvOpenDays = _dsOpenDays.Tables("Data").DefaultView
            With rptOpenDays
                .DataSource = _dvOpenDays
                .DataMember = "Data"
                .Splits(0).DisplayColumns(0).Width = 80
                .Splits(0).DisplayColumns(1).Width = 80
                .Splits(0).DisplayColumns(2).Width = 80
                .EditColumn(0, False)
                .EditColumn(1, False)
                .EditColumn(2, True)
            End With
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Information, "Open Days")
        End Try

    End Sub

    Private Sub btnSaveClosedDays_Click(sender As Object, e As EventArgs) Handles btnSaveClosedDays.Click
        Try
            btnSaveClosedDays.Enabled = False
            dms.CreateRecordOnly("SaveOpenDays")
            dms.data("SaveOpenDays", 1, 0, 0) = dmsuser.BranchNo
            Dim cnt As Integer = 0
            For i As Integer = 0 To rptOpenDays.DataRowCount - 1
                ' Only rows whose Closed? box is ticked are sent; unticked days are left out of
                ' the record entirely.
                If CBool(rptOpenDays.Item(i, 2)) Then
                    ' Dcount gives the number of values already in attribute 2, so each ticked
                    ' date is appended as the next value.
                    cnt = dms.Dcount("SaveOpenDays", 2, 0)
                    ' The displayed date is converted with the "D" conversion before it is stored.
                    dms.data("SaveOpenDays", 2, cnt + 1, 0) = dms.Iconv(rptOpenDays.Item(i, 1), "D")
                End If
            Next
            dms.record("SaveOpenDays") = dms.CallProg("WIN.WORKS.DIARY.OPEN.DAYS.SET", dms.record("SaveOpenDays"))
            btnSaveClosedDays.Enabled = True
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Information, "Open Days")
            btnSaveClosedDays.Enabled = True
        End Try
    End Sub

#End Region

End Class
