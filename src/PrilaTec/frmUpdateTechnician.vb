''' <summary>
''' Form for loading, editing, saving and deleting one technician record and its absences and
''' skills. A lookup id in the "TechsId" record is resolved by LoadData into a "Technician" record,
''' or into a "Staff" record as a fallback. The absence and skill tables are then built from
''' multivalued fields of that record. Child dialogs edit a copy of the record and hand it back.
''' Save and delete pass the record to server programs and reset the form to its load state. A form
''' built with a technician number closes itself after a save or a delete.
''' </summary>
Public Class frmUpdateTechnician
    ''' <summary>
    ''' Set to True only by the constructor that takes a technician number, so a form opened for one
    ''' technician closes after save or delete.
    ''' </summary>
    Private ReadOnly _Close As Boolean = False
    ''' <summary>
    ''' Holds the holiday table row last clicked. btnDeleteAbsence stays disabled after each table
    ''' rebuild until a row is clicked, so this always points at a row of the current table.
    ''' </summary>
    Private _CurrentHolLine As Integer
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        txtBonusPayAnalysis.Enabled = False
        ' Limits the technician lookup to the current user's branch.
        txtTechsIdLookup.LookupAmc = dmsuser.BranchNo
    End Sub

    ''' <summary>
    ''' Seeds the TechsId record with the given number and loads it at once, so the user never has
    ''' to press Load.
    ''' </summary>
    Sub New(ByVal TechNo As String, Optional ByVal Sysmaintenance As Boolean = False)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        grpBonus.Enabled = True
        ' The bonus pay analysis field can be edited only when the caller passes Sysmaintenance as
        ' True.
        txtBonusPayAnalysis.Enabled = Sysmaintenance

        dms.CreateRecordOnly("TechsId")
        dms.data("TechsId", 1, 0, 0) = TechNo
        txtTechsIdLookup.LookupAmc = dmsuser.BranchNo
        LoadData()
        _Close = True
    End Sub

    Private Sub frmUpdateTechnician_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.RefreshControls()
            ' Caches the closed payroll periods, keyed by branch. btnDeleteAbsence_Click checks
            ' against these.
            dms.createrecord("ClosedPeriod", "PARAMETERS", "WORKS.CLOSED.PERIOD", clsDmsData.ReadAction.CacheIfPossible)
        Catch ex As Exception
            WriteDiagnostics("frmUpdateTechnician.vb_frmUpdateTechnician_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnLoad_Click(sender As Object, e As EventArgs) Handles btnLoad.Click
        LoadData()
    End Sub

    Private Sub LoadData()
        Try
            ' With no id entered, nothing loads and the buttons stay in their load state.
            If dms.data("TechsId", 1, 0, 0) = "" Then Exit Sub
            dms.createrecord("Technician", "TECHNICIANS", dms.data("TechsId", 1, 0, 0), clsDmsData.ReadAction.CacheIfPossible)
            ' An empty field 1 means no technician was found. A staff record with that id is still
            ' accepted, and the form then goes on with an empty Technician record. If neither is
            ' found, the method exits and the buttons are left unchanged.
            If dms.data("Technician", 1, 0, 0) = "" Then
                'See if this technician is a member of staff
                dms.createrecord("Staff", "STAFF", dms.data("TechsId", 1, 0, 0), clsDmsData.ReadAction.CacheIfPossible)
                If dms.data("Staff", 1, 0, 0) = "" Then
                    Exit Sub
                End If
            End If

            ' Switches to edit mode: Save becomes the default button and the id controls are
            ' locked until save or delete resets them.
            btnLoad.Enabled = False
            btnSave.Enabled = True
            btnDelete.Enabled = True
            Me.AcceptButton = btnSave

            PopulateHolidays()
            PopulateSkills()

            dms.RefreshControls()
            txtTechNo.Enabled = False
            txtTechsIdLookup.Enabled = False
        Catch ex As Exception
            WriteDiagnostics("frmUpdateTechnician.vb_LoadData - Error: " & ex.Message)
        End Try
    End Sub

    Public ReadOnly Property requiresSaving() As Boolean
        Get
            ' True whenever a technician record is loaded, whether or not anything in it was
            ' changed.
            If dms.data("Technician", 1, 0, 0) <> "" Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        save()
    End Sub

    Public Sub save()
        Try
            dms.PleaseWait("Saving Technician")
            ' Copies the lookup id into field 100 so the update program receives the key together
            ' with the record.
            dms.data("Technician", 100, 0, 0) = dms.data("TechsId", 1, 0, 0)
            dms.CallProg("WIN.WORKS.TECHNICIAN.UPDATE", dms.record("Technician"))
            ' Clearing both records before re-enabling the id controls returns the form to its
            ' empty load state.
            dms.resetrecord("Technician")
            dms.resetrecord("TechsId")
            btnSave.Enabled = False
            btnDelete.Enabled = False
            btnLoad.Enabled = True
            Me.AcceptButton = btnLoad
            txtTechNo.Enabled = True
            txtTechsIdLookup.Enabled = True
            dms.PleaseWaitClear()
            If _Close = True Then Me.Close()
        Catch ex As Exception
            dms.PleaseWaitClear()
            WriteDiagnostics("frmUpdateTechnician.vb_save - Error: " & ex.Message)
            dms.DmsMsgbox("Technician could not be saved: " & ex.Message, MsgBoxStyle.Exclamation, "Save Technician")
        End Try
    End Sub

    Private Sub DmsTextBox4_DmsUpdated() Handles DmsTextBox4.DmsUpdated

    End Sub

    Private Sub btnResetTemp_Click(sender As Object, e As EventArgs) Handles btnResetTemp.Click
        Try
            ' Sets value 3 of field 1 to zero in memory. It is stored only when the record is next
            ' saved.
            dms.data("Technician", 1, 3, 0) = 0
        Catch ex As Exception
            WriteDiagnostics("frmUpdateTechnician.vb_btnResetTemp_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub PopulateHolidays()
        Try
            ' Fields 5, 18 and 19 are parallel multivalues: date, reason, and subvalues holding
            ' start, end, payable flag and pay type.
            Dim needed As Integer = dms.Dcount("Technician", 5, 0)
            Dim tmp As Decimal
            Dim tmp2 As String
            With tableHolidays
                .ClearTable()
                btnDeleteAbsence.Enabled = False
                .Cols = 6

                .ColHeaderDesc(1) = "Date"
                .ColWidth(1) = 80

                .ColHeaderDesc(2) = "Hours"
                .ColWidth(2) = 50
                .ColJustification(2) = HorizontalAlignment.Right

                .ColHeaderDesc(3) = "Reason"
                .ColWidth(3) = 100

                .ColHeaderDesc(4) = "vmc"
                ' Column 4 is hidden and holds the multivalue index X. Deleting an absence relies
                ' on it, because old absences are skipped and row numbers then differ from value
                ' positions.
                .ColWidth(4) = 0

                .ColHeaderDesc(5) = "Payable"
                .ColWidth(5) = 40

                .ColHeaderDesc(6) = "Pay Type"
                .ColWidth(6) = 40

                .resizeTable()


                dms.CreateRecordOnly("tmp")

                For X = 1 To needed
                    ' Only absences whose field 5 value is greater than clsDmsData.Date minus 360
                    ' are listed.
                    If dms.datanumeric("Technician", 5, X, 0) > clsDmsData.Date - 360 Then
                        If dms.data("Technician", 19, X, 1) <> "" Then
                            ' Hours come from the end minus the start, divided by 3600. For
                            ' example, 32400 and 61200 give 28800 / 3600 = 8. An absence with no
                            ' start shows 0.
                            tmp = ((dms.datanumeric("Technician", 19, X, 2) - dms.datanumeric("Technician", 19, X, 1)) / 3600)
                        Else
                            tmp = 0
                        End If
                        If dms.data("Technician", 19, X, 3) = "1" Then
                            tmp2 = "yes"
                        Else
                            tmp2 = "no"
                        End If
                        .AddRow(New String() {dms.dataDate("Technician", 5, X, 0), tmp, dms.data("Technician", 18, X, 0), X, tmp2, dms.data("Technician", 19, X, 4)}, False, False)
                    End If
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("frmUpdateTechnician.vb_PopulateHolidays - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddHolidays_Click(sender As Object, e As EventArgs) Handles btnAddHolidays.Click
        Try
            ' The dialog edits the record passed to it, and its Technician result replaces the
            ' in-memory record. Changes are kept only when save is called.
            Dim tmp2 As New frmTechniciansHolidayDates(dms.record("Technician"))
            tmp2.ShowDialog()
            dms.record("Technician") = tmp2.Technician
            Try
                tmp2.Dispose()
                tmp2 = Nothing
            Catch

            End Try
            PopulateHolidays()
        Catch ex As Exception
            WriteDiagnostics("frmUpdateTechnician.vb_btnAddHolidays_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tableHolidays_RowSelected(ByVal RowNo As Integer) Handles tableHolidays.RowSelected

    End Sub

    Private Sub btnAddSkill_Click(sender As Object, e As EventArgs) Handles btnAddSkill.Click
        Try
            Dim tmp2 As New frmTechniciansSkills(dms.record("Technician"))
            tmp2.ShowDialog()
            dms.record("Technician") = tmp2.Technician
            Try
                tmp2.Dispose()
                tmp2 = Nothing
            Catch

            End Try
            PopulateSkills()
        Catch ex As Exception
            WriteDiagnostics("frmUpdateTechnician.vb_btnAddSkill_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PopulateSkills()
        Try
            If dms.RecordExists("Skills") = False Then
                ' Loads the job types table once. Each value in technician field 3 is a numeric
                ' position into its field 1.
                dms.createrecord("Skills", "PROFILE.TABLES", "JOB.TYPES", clsDmsData.ReadAction.CacheIfPossible)
            End If
            Dim needed As Integer = dms.Dcount("Technician", 3, 0)
            Dim tmp As Integer
            With tableSkills
                .ClearTable()
                .Cols = 1

                .ColHeaderDesc(1) = "Skill"
                .ColWidth(1) = 100

                .resizeTable()
                For X = 1 To needed
                    tmp = dms.datanumeric("Technician", 3, X, 0)
                    ' For example, a field 3 value of 4 shows the fourth job type name.
                    .AddRow(New String() {dms.data("Skills", 1, tmp, 0)}, False, False)
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("frmUpdateTechnician.vb_PopulateSkills - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try
            If dms.DmsMsgbox("Are you sure you wish to delete this Technician? (this is irreversible)", MsgBoxStyle.YesNo, "Delete Technician") = MsgBoxResult.Yes = False Then
                Exit Sub
            End If
            ' "tmp" is recreated before each server call so that fields from the delete request do
            ' not carry into the diary recalculation.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dms.data("TechsId", 1, 0, 0)
            dms.data("tmp", 2, 0, 0) = dmsuser.StaffNo
            dms.CallProg("WIN.WORKS.TECHNICIAN.DELETE", dms.record("tmp"))
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
            ' Recalculates the branch diary after the technician is removed.
            dms.CallProg("WIN.WORKS.CALCULATE.DIARY", dms.record("tmp"))
            dms.resetrecord("Technician")
            dms.resetrecord("TechsId")
            btnSave.Enabled = False
            btnDelete.Enabled = False
            btnLoad.Enabled = True
            Me.AcceptButton = btnLoad
            txtTechNo.Enabled = True
            txtTechsIdLookup.Enabled = True
            If _Close = True Then Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmUpdateTechnician.vb_btnDelete_Click - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub NoButtons()
        Try
            ' Delete stays visible after this call.
            btnLoad.Visible = False
            btnSave.Visible = False
        Catch ex As Exception
            WriteDiagnostics("frmUpdateTechnician.vb_NoButtons - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tableHolidays_RowClick(ByVal RowNo As Integer) Handles tableHolidays.RowClick
        Try
            _CurrentHolLine = RowNo
            btnDeleteAbsence.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmUpdateTechnician.vb_tableHolidays_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDeleteAbsence_Click(sender As Object, e As EventArgs) Handles btnDeleteAbsence.Click
        Try
            ' Rejects the deletion when the branch's closed period value is greater than the
            ' absence's date. The hidden column 4 supplies which field 5 value to check.
            If dms.datanumeric("ClosedPeriod", dmsuser.BranchNo, 0, 0) > dms.datanumeric("Technician", 5, tableHolidays.data(_CurrentHolLine, 4, 1), 0) Then
                dms.DmsMsgbox("Can't update absence in closed payroll period!", MsgBoxStyle.Exclamation, "Delete Absence")
                Exit Sub
            End If
            ' The same index is deleted from fields 5, 18 and 19 so the parallel values stay
            ' aligned. The change is in memory only until the record is saved.
            dms.Delete("Technician", 5, tableHolidays.data(_CurrentHolLine, 4, 1), 0)
            dms.Delete("Technician", 18, tableHolidays.data(_CurrentHolLine, 4, 1), 0)
            dms.Delete("Technician", 19, tableHolidays.data(_CurrentHolLine, 4, 1), 0)
            PopulateHolidays()

        Catch ex As Exception
            WriteDiagnostics("frmUpdateTechnician.vb_btnDeleteAbsence_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
