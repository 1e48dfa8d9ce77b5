' A dialog that lists loan cars for a booking window and hands the chosen one back to its caller.
' The constructor stores the four date and time strings in the "DateTime" record, and
' parseDateTime copies them, with the user's branch number, into "datesRecord". That record is the
' argument of the report call made on load and again after any date or time box is updated.
' Picking an available row through RowSelected or the allocate button fills SelectedVehicle and
' SelectedDateTime and closes with OK, while the temp button takes the vehicle from a
' frmTempCarsAlloc dialog instead.
Imports DorleVo.DmsTextBox

Imports TalvoTia
Imports DorleVo

Public Class frmLoanCarsAllocMultiple

    ''' <summary>
    ''' Holds -1 until a row is clicked, which AllocateLoanCar treats as no selection.
    ''' </summary>
    Private _selectedRow As Integer = -1
    ''' <summary>
    ''' Stays empty until a choice is made; ShowTempConfirm closes the dialog only when this has at
    ''' least one element.
    ''' </summary>
    Public SelectedVehicle() As String = {}
    Public SelectedDateTime() As String = {}
    ''' <summary>
    ''' This class only reads it, copying it into the fifth slot of SelectedVehicle.
    ''' </summary>
    Public ApptTime As String = String.Empty
    ''' <summary>
    ''' Must be set before the form loads, because the Load handler reads it once to hide the
    ''' booking controls.
    ''' </summary>
    Public ViewOnly As Boolean = False

    Public Sub New(ByVal dateFrom As String, ByVal dateTo As String, ByVal timeFrom As String, ByVal timeTo As String)

        InitializeComponent()

        ' Field order is date from, time from, date to, time to, and SelectedDateTime and
        ' frmTempCarsAlloc read the fields back in that same order.
        dms.data("DateTime", 1, 0, 0) = dateFrom
        dms.data("DateTime", 2, 0, 0) = timeFrom
        dms.data("DateTime", 3, 0, 0) = dateTo
        dms.data("DateTime", 4, 0, 0) = timeTo

        ' Runs here so that "datesRecord" exists before the Load handler passes it to the report.
        parseDateTime()
    End Sub

    Private Sub AllocateLoanCar()
        Try
            ' _selectedRow and lblRequired are both set by the last RowClicked. Column 3 must be
            ' exactly "Yes", and the vehicle array takes columns 0 to 2, the label text, ApptTime,
            ' column 6 and two empty strings.
            If _selectedRow >= 0 Then

                'If record is available 
                If rptAllocate.item(_selectedRow, 3) = "Yes" Then

                    'Attempt to assign the vehicle details
                    SelectedVehicle = {rptAllocate.item(_selectedRow, 0), rptAllocate.item(_selectedRow, 1),
                                       rptAllocate.item(_selectedRow, 2), lblRequired.Text, ApptTime, rptAllocate.item(_selectedRow, 6),
                                       String.Empty, String.Empty}

                    ' Returns the current record values, which reflect any edits made in the date
                    ' and time boxes.
                    SelectedDateTime = {dms.data("DateTime", 1, 0, 0), dms.data("DateTime", 2, 0, 0), dms.data("DateTime", 3, 0, 0),
                                        dms.data("DateTime", 4, 0, 0)}

                    ' DialogResult is set before Close so that the caller's ShowDialog returns OK.
                    MyBase.DialogResult = DialogResult.OK
                    Me.Close()
                Else
                    clsDmsData.DmsMsgbox("Loan car not available!", MsgBoxStyle.Exclamation, "Loan Car not Available")
                    Exit Sub
                End If
            Else
                clsDmsData.DmsMsgbox("Please select a vehicle ", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "No Vehicle Selected")
            End If
        Catch ex As Exception
            ' Errors are only logged, and the dialog stays open.
            Me.WriteDiagnostics("frmLoanCarsAllocMultiple.AllocateLoanCar() - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub ShowTempConfirm()

        Try

            Me.WriteDiagnostics("Performing confirmation using a TEMPorary vehicle...", Nothing)

            Dim frmtemp As New frmTempCarsAlloc(dms.data("DateTime", 1, 0, 0),
                                                dms.data("DateTime", 2, 0, 0),
                                                dms.data("DateTime", 3, 0, 0),
                                                dms.data("DateTime", 4, 0, 0))

            ' Blocks until the temp dialog closes. Its VehicleSelected array then replaces any
            ' earlier selection.
            frmtemp.ShowDialog()
            'get selectedTemp Vehicle
            SelectedVehicle = frmtemp.VehicleSelected


            ' Any error while disposing is ignored, so the selection check below still runs.
            Try
                frmtemp.Dispose()
                frmtemp = Nothing
            Catch : End Try

            ' An empty array leaves this dialog open so another choice can be made.
            If SelectedVehicle.Length > 0 Then
                MyBase.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch : End Try
    End Sub

    Private Sub frmLoanCarsAllocMultiple_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If ViewOnly Then
                lblBookDate.Visible = False
                lblReturnDate.Visible = False
                lblSelectedVehicle.Visible = False
                pnlDate.Visible = False
                dmsBtnAllocate.Visible = False
                dmsBtnTemp.Visible = False
                txtBookDate.Visible = False
                txtBookTime.Visible = False
                txtReturnDate.Visible = False
                txtReturnTime.Visible = False
                ' Moves the grid to the top-left corner, into the space freed by the hidden panel
                ' and boxes.
                rptAllocate.Location = New Point(9, 9)
            End If

            rptAllocate.PopulateCallAsync("WIN.LOANCARS.GET.DISPLAY", dms.record("datesRecord"), False)
        Catch ex As Exception
            Me.WriteDiagnostics("frmLoanCarsAllocMultiple_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptAllocate_RowClicked(ByVal rowno As Integer) Handles rptAllocate.RowClicked
        Try
            ' Columns 1 and 2 are joined with " - ", so "A" and "B" show as "A - B", and this text
            ' becomes slot 3 of SelectedVehicle.
            lblRequired.Text = String.Concat(rptAllocate.item(rowno, 1), " - ",
                                             rptAllocate.item(rowno, 2))

            Me._selectedRow = rowno

        Catch ex As Exception
            Me.WriteDiagnostics("frmLoanCarsAllocMultiple.rptAllocate_RowClicked - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptAllocate_RowSelected(ByVal RowNo As Integer) Handles rptAllocate.RowSelected
        Try
            ' AllocateLoanCar uses _selectedRow rather than RowNo, so it depends on a prior
            ' RowClicked.
            AllocateLoanCar()
        Catch ex As Exception
            Me.WriteDiagnostics("frmLoanCarsAllocMultiple.rptAllocate_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub dmsBtnAllocate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dmsBtnAllocate.Click
        Try
            AllocateLoanCar()
        Catch ex As Exception
            Me.WriteDiagnostics("frmLoanCarsAllocMultiple.dmsBtnAllocate_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub dmsBtnTemp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dmsBtnTemp.Click
        Try
            ShowTempConfirm()
        Catch ex As Exception
            Me.WriteDiagnostics("frmLoanCarsAllocMultiple.dmsBtnTemp_Click() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub parseDateTime()


        ' An unparsable date throws here, uncaught when called from the constructor and logged
        ' when called from updateReport.
        Dim bUDate As DateTime = DateTime.Parse(dms.dataDate("DateTime", 1, 0, 0))
        Dim charDueDate As DateTime = DateTime.Parse(dms.dataDate("DateTime", 3, 0, 0))


        ' The record is rebuilt on each call. Fields 2 and 3 hold short-date strings and fields 4
        ' and 5 hold the raw times.
        dms.CreateRecordOnly("datesRecord")
        dms.data("datesRecord", 1, 0, 0) = CStr(TalvoTia.frmDmsBase.dmsuser.BranchNo)
        dms.data("datesRecord", 2, 0, 0) = bUDate.ToShortDateString
        dms.data("datesRecord", 3, 0, 0) = charDueDate.ToShortDateString
        dms.data("datesRecord", 4, 0, 0) = dms.data("DateTime", 2, 0, 0)
        dms.data("datesRecord", 5, 0, 0) = dms.data("DateTime", 4, 0, 0)

    End Sub
    Private Sub updateReport()
        Try
            parseDateTime()
            rptAllocate.PopulateCallAsync("WIN.LOANCARS.GET.DISPLAY", dms.record("datesRecord"), False)
            ' Runs right after the asynchronous call has been started, without waiting for its
            ' results.
            dms.RefreshControls()
        Catch ex As Exception
            Me.WriteDiagnostics("frmLoanCarsAllocMultiple.updateReport - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Each of the four box handlers re-runs the same query, so every edited value refreshes the
    ''' grid.
    ''' </summary>
    Private Sub txtBookDate_DmsUpdated() Handles txtBookDate.DmsUpdated
        updateReport()
    End Sub

    Private Sub txtReturnDate_DmsUpdated() Handles txtReturnDate.DmsUpdated
        updateReport()
    End Sub

    Private Sub txtBookTime_DmsUpdated() Handles txtBookTime.DmsUpdated
        updateReport()
    End Sub

    Private Sub txtReturnTime_DmsUpdated() Handles txtReturnTime.DmsUpdated
        updateReport()
    End Sub
End Class
