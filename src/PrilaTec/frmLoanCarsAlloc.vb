' Lets the user pick a loan car for a required date from a report filled by an RPC call, and hands
' the choice back to the caller through SelectedVehicle and DialogResult. Load writes the branch
' number and date into the "repArgs" record and fills the report. A row click copies that row's
' values into a private array, and Allocate or a row selection checks it and builds the returned
' array. The temporary-car button opens a second dialog and passes its result through instead.
' With ViewOnly set, row choices are ignored and the allocation controls are hidden.
Imports DorleVo.clsDmsData

Public Class frmLoanCarsAlloc
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Stays empty until a choice is made; ShowConfirm fills it as id, make, model, required date
    ''' text, ApptTime, column 6 value, "17:00" and an empty string.
    ''' </summary>
    Public SelectedVehicle() As String = {}
    Public ApptTime As String = String.Empty
    Public ViewOnly As Boolean = False

    ''' <summary>
    ''' Starts at 0, so ShowConfirm's negative check passes before any click; the Nothing check on
    ''' _selectedItem is what stops that case.
    ''' </summary>
    Private _currRow As Integer = 0
    Const _REPRPC As String = "WIN.LOANCARS.GET.DISPLAY"


    Private _reqDate As Date
    Private _selectedItem() As Object

    Public Sub New()
        InitializeComponent()

        ' None keeps the form open; only ShowConfirm and ShowTempConfirm set OK before closing.
        Me.DialogResult = DialogResult.None
    End Sub

    ''' <summary>
    ''' The date feeds the RPC arguments and the labels; the parameterless constructor leaves it at
    ''' Date's default value.
    ''' </summary>
    Sub New(ByVal DateRequired As Date)
        Me.New()
        _reqDate = DateRequired
    End Sub

    Private Sub dmsBtnAllocate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnAllocate.Click
        ShowConfirm()
    End Sub

    Private Sub dmsRepCars_RowClicked(ByVal rowno As Integer) Handles dmsRepCars.RowClicked
        ' In view-only mode no row is read, so Allocate stays disabled and _selectedItem stays
        ' Nothing.
        If ViewOnly Then Exit Sub

        dmsBtnAllocate.Enabled = True

        Try
            _currRow = rowno
            Dim x = dmsRepCars.Item(_currRow)   'And get the information from that row.
            ' Columns read later: 0 id, 1 make, 2 model, 3 availability flag, 5 and 6 in
            ' ShowConfirm.
            _selectedItem = x.Row.ItemArray
            lblSelected.Text = _selectedItem(1).ToString & " " & _selectedItem(2).ToString
        Catch ex As Exception
            ' Clearing here stops a failed read from leaving an earlier row's values to be
            ' allocated.
            _selectedItem = Nothing
            lblSelected.Text = String.Empty
            WriteDiagnostics("Error reading Loan Car row " & rowno.ToString & ": " & ex.Message)
        End Try

    End Sub

    Private Sub dmsRepCars_RowSelected(ByVal RowNo As Integer) Handles dmsRepCars.RowSelected
        If Not ViewOnly Then ShowConfirm()
    End Sub

    Private Sub dmsBtnTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnTemp.Click
        ShowTempConfirm()
    End Sub

    Private Sub frmLoanCarsAlloc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        WriteDiagnostics("Form_Load - Loan Car Allocation")

        pnlDate.BackColor = Color.White
        pnlSelected.BackColor = pnlDate.BackColor
        dmsBtnAllocate.Enabled = False

        Try
            lblSelected.Text = String.Empty
            ' ShowConfirm reads this label back as the returned date, so the caller gets the short
            ' date format.
            lblRequired.Text = _reqDate.ToShortDateString
        Catch
        End Try

        PopulateReport()

        If ViewOnly Then
            dmsBtnAllocate.Visible = False
            dmsBtnTemp.Visible = False
            Label1.Visible = False
            lblRequired.Visible = False
            lblSelected.Visible = False
            Label2.Visible = False
            pnlDate.Visible = False
            pnlSelected.Visible = False
            lblDate.Text = _reqDate.DayOfWeek.ToString + " " + _reqDate.ToShortDateString
            lblDate.Visible = True
        End If

    End Sub

    Private Sub PopulateReport()
        Try
            With dms
                ' The record is created once and then reused, with fields 1 and 2 overwritten on
                ' each call.
                If Not .RecordExists(RecordName:="repArgs") Then
                    .CreateRecordOnly(RecordName:="repArgs")
                End If

                .data("repArgs", 1) = dmsuser.BranchNo.ToString
                .data("repArgs", 2) = _reqDate.ToShortDateString

                WriteDiagnostics("Calling RPC WIN.LOANCARS.GET.DISPLAY with Date Required set to: " & _reqDate.ToShortDateString)
                dmsRepCars.PopulateCallAsync(_REPRPC, .record("repArgs"), False)
            End With
        Catch ex As Exception
            ' Any failure disables Allocate, though a later row click enables it again.
            dmsBtnAllocate.Enabled = False
            WriteDiagnostics("Error populating Loan Car Allocation Report: " & ex.Message)
        End Try
    End Sub

    Private Sub ShowConfirm()
        If _currRow < 0 Then
            WriteDiagnostics("No selection registered")
            Exit Sub
        End If

        ' Stays Nothing until a row click has read a row, and is reset when a read fails, so
        ' Allocate or a row selection without a read row only shows this prompt.
        If IsNothing(_selectedItem) Then
            DmsMsgbox("Please """"Click"""" a vehicle to select", MsgBoxStyle.Information, "No Vehicle Selected")
            Exit Sub
        End If

        ' Only the exact text "Yes" passes; any other text or casing counts as unavailable.
        If _selectedItem(3).ToString <> "Yes" Then
            DmsMsgbox("Loan car not available!", MsgBoxStyle.Exclamation, "Loan Car not Available")
            Exit Sub
        End If

        Try
            WriteDiagnostics("Performing confirmation of Loan Car allocation for item " & _currRow.ToString("00"))

            Dim regNo As String = _selectedItem(5).ToString
            Dim response As String = _selectedItem(6).ToString
            Dim dateReq As String = lblRequired.Text
            Dim makeCar As String = _selectedItem(1).ToString
            Dim modelCar As String = _selectedItem(2).ToString

            WriteDiagnostics("Vehicle Selected: " & makeCar & " - " & modelCar)

            WriteDiagnostics("Instantiating PrilaTec.frmLoanCarConfirm...")

            'Put the values in the array ready to return to the caller.
            SelectedVehicle = New String() {_selectedItem(0).ToString, makeCar, modelCar, dateReq, ApptTime, response, "17:00", ""}

            If SelectedVehicle.Length > 0 Then
                WriteDiagnostics("Vehicle " & makeCar & " confirmed, closing form...")
                Me.DialogResult = DialogResult.OK
                Me.Close()
            Else
                WriteDiagnostics("Vehicle Confirmaion Cancelled!")
            End If

        Catch
        End Try

    End Sub

    Private Sub ShowTempConfirm()

        Try
            WriteDiagnostics("Performing confirmation using a TEMPorary vehicle...")

            Dim dateReq As String = lblRequired.Text

            Dim frmTempAlloc As PrilaTec.frmTempCarsAlloc
            ' The temporary dialog gets fields one to four of the dms "DateTime" record, not
            ' _reqDate.
            frmTempAlloc = New PrilaTec.frmTempCarsAlloc(dms.data("DateTime", 1), dms.data("DateTime", 2), dms.data("DateTime", 3), dms.data("DateTime", 4))

            frmTempAlloc.ShowDialog()
            ' Copied before Dispose; an empty array leaves this form open, and a Nothing result
            ' makes the Length check throw into the empty Catch, which also leaves it open.
            Me.SelectedVehicle = frmTempAlloc.VehicleSelected
            Try
                frmTempAlloc.Dispose()
                frmTempAlloc = Nothing
            Catch
            End Try

            If Me.SelectedVehicle.Length > 0 Then
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If

        Catch
        End Try

    End Sub


End Class
