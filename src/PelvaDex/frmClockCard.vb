''' <summary>
''' Shows one staff member's clock card as seven day tables of on/off clocking pairs, and lets
''' authorised users edit, add to, save and print it. The constructor stores the staff number, date
''' and permission flags, and `populate` (run on Load) asks the WIN.WORKS.CLOCK.CARD program for the
''' "ClockCardDetails" record that every other handler reads. The day tables and the add buttons
''' open an edit dialog for one clocking and then call `populate` again so the tables show the
''' server's current data. Update sends the whole "ClockCardDetails" record back to the server, and
''' Print sends the "ClockCard" header record. Edits are gated by `AllowAlter`, which the
''' constructor always sets to True for managers.
''' </summary>
Public Class frmClockCard
    ' Clock Card.
    Dim StaffNo As String
    ''' <summary>
    ''' Bracketed because Date is a Visual Basic keyword. It holds the card date exactly as the
    ''' caller passed it, and it is sent unchanged to the server programs.
    ''' </summary>
    Dim [Date] As String
    ''' <summary>
    ''' Checked by every row-select and add-clocking handler before the edit dialog opens. When it
    ''' is False, those handlers only show the refusal message.
    ''' </summary>
    Dim AllowAlter As Boolean
    Dim Manager As Boolean

    Public Sub New(ByVal StaffNumber As String, ByVal CCDate As String, Optional ByVal Allow As Boolean = False, Optional ByVal IsManager As Boolean = False)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        StaffNo = StaffNumber
        [Date] = CCDate
        AllowAlter = Allow
        Manager = IsManager
        ' Non-managers get read-only comment boxes and keep whatever `Allow` the caller passed.
        ' Managers can always alter, so for them the `Allow` argument is ignored.
        If Not Manager Then

            txtComments1.ReadOnly = True
            txtComments2.ReadOnly = True
            txtComments3.ReadOnly = True
            txtComments4.ReadOnly = True
            txtComments5.ReadOnly = True
            txtComments6.ReadOnly = True
            txtComments7.ReadOnly = True

        Else
            AllowAlter = True
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the dms records for this card and fills the seven day tables from them. It runs on
    ''' Load and again after each edit dialog closes, so the tables reflect what the server now
    ''' holds.
    ''' </summary>
    Private Sub populate()

        '****
        '* Get all the clock in's for each day.
        '****

        dms.createrecord("Staff", "STAFF", StaffNo, DorleVo.clsDmsData.ReadAction.datareadonly)
        dms.CreateRecordOnly("ClockCard")
        ' The header shown on the card and used for printing is the staff number, " - ", then
        ' field 1 of the Staff record. For example, staff 123 with field 1 "Smith" gives "123 -
        ' Smith".
        dms.set_data("ClockCard", 1, 0, 0, StaffNo & " - " & dms.get_data("Staff", 1, 0, 0))
        dms.set_data("ClockCard", 2, 0, 0, [Date])

        dms.CreateRecordOnly("CCInput")
        dms.set_data("CCInput", 1, 0, 0, StaffNo)
        dms.set_data("CCInput", 2, 0, 0, [Date])
        ' Sends the staff number and date (the "CCInput" record) to the server program. The record
        ' it returns becomes "ClockCardDetails", the shared source for the tables, the edit
        ' dialogs and the update.
        dms.set_record("ClockCardDetails", dms.CallProg("WIN.WORKS.CLOCK.CARD", dms.get_record("CCInput")))

        ' Element x-1 holds the table for day x, so day numbers 1 to 7 line up with the day index
        ' used in `get_data` and with the tblDay1 to tblDay7 handlers.
        Dim tblClockings(6) As DorleVo.DmsTable
        tblClockings(0) = tblDay1
        tblClockings(1) = tblDay2
        tblClockings(2) = tblDay3
        tblClockings(3) = tblDay4
        tblClockings(4) = tblDay5
        tblClockings(5) = tblDay6
        tblClockings(6) = tblDay7
        dms.CreateRecordOnly("ClockCardTots")

        Dim TotalTime As Integer = 0, DayTot As Integer = 0
        For x As Integer = 1 To 7
            With tblClockings(x - 1)
                .Cols = 2
                .set_ColHeaderDesc(1, "On")
                .set_ColHeaderDesc(2, "Off")
                ' Adds one table row per stored clocking for day x: the on time comes from field 4
                ' and the off time from field 5, both at row y. When the day has no clockings, the
                ' count is 0 and the loop adds no rows.
                For y As Integer = 1 To dms.get_Dcount("ClockCardDetails", 4, x)
                    .AddRow(New String() {dms.get_dataTime("ClockCardDetails", 4, x, y), dms.get_dataTime("ClockCardDetails", 5, x, y)}, False, False)
                Next
            End With
            TotalTime += dms.get_sumdata("ClockCardDetails", 18, x, 0)
            DayTot += dms.get_sumdata("ClockCardDetails", 17, x, 0)
        Next
        ' The card total is the sum of field 6 over the whole details record, stored as field 1 of
        ' "ClockCardTots".
        dms.set_datanumeric("ClockCardTots", 1, 0, 0, dms.get_sumdata("ClockCardDetails", 6, 0, 0))
    End Sub

    Private Sub frmClockCard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before any button or table handler, because those handlers all read
        ' "ClockCardDetails", which `populate` creates. Making `btnUpdate` the accept button means
        ' pressing Enter saves the card.
        populate()
        Me.AcceptButton = btnUpdate
    End Sub


    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            dms.CreateRecordOnly("Result")
            ' Before sending, field 31 of the record is stamped with the logged-in user's staff
            ' number, so the update carries who made it.
            dms.set_data("ClockCardDetails", 31, 0, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
            ' The entire details record, including any changes made through the edit dialogs, is
            ' sent to the update program, and its reply is stored as "Result".
            dms.set_record("Result", dms.CallProg("WIN.WORKS.CLOCK.CARD.UPDATE", dms.get_record("ClockCardDetails")))
        Catch ex As Exception
            WriteDiagnostics("frmClockCard_btnUpdate_Click - Error: " & ex.Message, Nothing)
            DorleVo.clsDmsData.DmsMsgbox("The clock card could not be updated: " & ex.Message,
             MsgBoxStyle.Exclamation, "Clock Card Update")
            Exit Sub
        End Try
        ' The form closes only when the update call succeeds. On an error the user is told and the
        ' form stays open.
        Me.Close()
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            dms.CreateRecordOnly("Report")
            ' The print program receives only the "ClockCard" header record (staff and date), not
            ' the details record. The record it returns is then passed to `DmsForm.PrintForm`.
            dms.set_record("Report", dms.CallProg("WIN.WORKS.CLOCK.CARD.PRINT", dms.get_record("ClockCard")))
            Dim DmsForm As New EvlaTo.DmsForm
            DmsForm.PrintForm(dms.get_record("Report"))
        Catch ex As Exception
            ' A print failure is only logged, and the user sees no message, unlike a failed
            ' update.
            WriteDiagnostics("frmClockCard_btnPrint_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Each day table passes its own fixed day number (1 for tblDay1 through 7 for tblDay7)
    ''' together with the selected row to `updateClocking`.
    ''' </summary>
    Private Sub tblDay1_RowSelected(ByVal RowNo As Integer) Handles tblDay1.RowSelected
        If AllowAlter Then
            updateClocking(1, RowNo)
        Else
            NotAllowedDialog()
        End If
    End Sub

    Private Sub tblDay2_RowSelected(ByVal RowNo As Integer) Handles tblDay2.RowSelected
        If AllowAlter Then
            updateClocking(2, RowNo)
        Else
            NotAllowedDialog()
        End If
    End Sub

    Private Sub tblDay3_RowSelected(ByVal RowNo As Integer) Handles tblDay3.RowSelected
        If AllowAlter Then
            updateClocking(3, RowNo)
        Else
            NotAllowedDialog()
        End If
    End Sub

    Private Sub tblDay4_RowSelected(ByVal RowNo As Integer) Handles tblDay4.RowSelected
        If AllowAlter Then
            updateClocking(4, RowNo)
        Else
            NotAllowedDialog()
        End If
    End Sub

    Private Sub tblDay5_RowSelected(ByVal RowNo As Integer) Handles tblDay5.RowSelected
        If AllowAlter Then
            updateClocking(5, RowNo)
        Else
            NotAllowedDialog()
        End If
    End Sub

    Private Sub tblDay6_RowSelected(ByVal RowNo As Integer) Handles tblDay6.RowSelected
        If AllowAlter Then
            updateClocking(6, RowNo)
        Else
            NotAllowedDialog()
        End If
    End Sub

    Private Sub tblDay7_RowSelected(ByVal RowNo As Integer) Handles tblDay7.RowSelected
        If AllowAlter Then
            updateClocking(7, RowNo)
        Else
            NotAllowedDialog()
        End If
    End Sub

    ' Update Clock Cards...
    Private Sub updateClocking(ByVal Day As Integer, ByVal Rowno As Integer)
        Try
            ' The dialog receives field 1 of the details record, the day's field 3, and the
            ' existing on (field 4) and off (field 5) times for the selected day and row.
            Dim UpdateClockingsBox As New PrilaTec.frmClockCardUpdateClockings2(dms.get_data("ClockCardDetails", 1, 0, 0), dms.get_data("ClockCardDetails", 3, Day, 0), dms.get_data("ClockCardDetails", 4, Day, Rowno), dms.get_data("ClockCardDetails", 5, Day, Rowno))
            UpdateClockingsBox.ShowDialog()
            UpdateClockingsBox.Dispose()
            ' Called after the modal dialog closes and is disposed, so that the tables are
            ' refilled from the server.
            populate()
        Catch ex As Exception
            WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnAddClocking1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAddClocking1.Click
        If AllowAlter Then
            Try
                ' Uses `RowCount + 1` as the row position, which is the slot after the last
                ' clocking shown. For example, if tblDay1 shows 2 rows, the dialog gets the field
                ' 4 and field 5 values at position 3. The other six add buttons do the same with
                ' their own day number and table.
                Dim UpdateClockingsBox As New PrilaTec.frmClockCardUpdateClockings2(dms.get_data("ClockCardDetails", 1, 0, 0), dms.get_data("ClockCardDetails", 3, 1, 0), dms.get_data("ClockCardDetails", 4, 1, tblDay1.RowCount + 1), dms.get_data("ClockCardDetails", 5, 1, tblDay1.RowCount + 1))
                UpdateClockingsBox.ShowDialog()
                UpdateClockingsBox.Dispose()
                populate()
            Catch ex As Exception
                WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
            End Try
        Else
            NotAllowedDialog()
        End If
    End Sub

    Private Sub BtnAddClocking2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAddClocking2.Click
        If AllowAlter Then
            Try
                Dim UpdateClockingsBox As New PrilaTec.frmClockCardUpdateClockings2(dms.get_data("ClockCardDetails", 1, 0, 0), dms.get_data("ClockCardDetails", 3, 2, 0), dms.get_data("ClockCardDetails", 4, 2, tblDay2.RowCount + 1), dms.get_data("ClockCardDetails", 5, 2, tblDay2.RowCount + 1))
                UpdateClockingsBox.ShowDialog()
                UpdateClockingsBox.Dispose()
                populate()
            Catch ex As Exception
                WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
            End Try
        Else
            NotAllowedDialog()
        End If
    End Sub

    Private Sub BtnAddClocking3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAddClocking3.Click
        If AllowAlter Then
            Try
                Dim UpdateClockingsBox As New PrilaTec.frmClockCardUpdateClockings2(dms.get_data("ClockCardDetails", 1, 0, 0), dms.get_data("ClockCardDetails", 3, 3, 0), dms.get_data("ClockCardDetails", 4, 3, tblDay3.RowCount + 1), dms.get_data("ClockCardDetails", 5, 3, tblDay3.RowCount + 1))
                UpdateClockingsBox.ShowDialog()
                UpdateClockingsBox.Dispose()
                populate()
            Catch ex As Exception
                WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
            End Try
        Else
            NotAllowedDialog()
        End If
    End Sub

    Private Sub BtnAddClocking4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAddClocking4.Click

        If AllowAlter Then
            Try
                Dim UpdateClockingsBox As New PrilaTec.frmClockCardUpdateClockings2(dms.get_data("ClockCardDetails", 1, 0, 0), dms.get_data("ClockCardDetails", 3, 4, 0), dms.get_data("ClockCardDetails", 4, 4, tblDay4.RowCount + 1), dms.get_data("ClockCardDetails", 5, 4, tblDay4.RowCount + 1))
                UpdateClockingsBox.ShowDialog()
                UpdateClockingsBox.Dispose()
                populate()
            Catch ex As Exception
                WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
            End Try
        Else
            NotAllowedDialog()
        End If
    End Sub

    Private Sub BtnAddClocking5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAddClocking5.Click

        If AllowAlter Then
            Try
                Dim UpdateClockingsBox As New PrilaTec.frmClockCardUpdateClockings2(dms.get_data("ClockCardDetails", 1, 0, 0), dms.get_data("ClockCardDetails", 3, 5, 0), dms.get_data("ClockCardDetails", 4, 5, tblDay5.RowCount + 1), dms.get_data("ClockCardDetails", 5, 5, tblDay5.RowCount + 1))
                UpdateClockingsBox.ShowDialog()
                UpdateClockingsBox.Dispose()
                populate()
            Catch ex As Exception
                WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
            End Try
        Else
            Call NotAllowedDialog()
        End If
    End Sub

    Private Sub BtnAddClocking6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAddClocking6.Click
        If AllowAlter Then
            Try
                Dim UpdateClockingsBox As New PrilaTec.frmClockCardUpdateClockings2(dms.get_data("ClockCardDetails", 1, 0, 0), dms.get_data("ClockCardDetails", 3, 6, 0), dms.get_data("ClockCardDetails", 4, 6, tblDay6.RowCount + 1), dms.get_data("ClockCardDetails", 5, 6, tblDay6.RowCount + 1))
                UpdateClockingsBox.ShowDialog()
                UpdateClockingsBox.Dispose()
                populate()
            Catch ex As Exception
                WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
            End Try
        Else
            NotAllowedDialog()
        End If
    End Sub

    Private Sub BtnAddClocking7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAddClocking7.Click
        If AllowAlter Then
            Try
                Dim UpdateClockingsBox As New PrilaTec.frmClockCardUpdateClockings2(dms.get_data("ClockCardDetails", 1, 0, 0), dms.get_data("ClockCardDetails", 3, 7, 0), dms.get_data("ClockCardDetails", 4, 7, tblDay7.RowCount + 1), dms.get_data("ClockCardDetails", 5, 7, tblDay7.RowCount + 1))
                UpdateClockingsBox.ShowDialog()
                UpdateClockingsBox.Dispose()
                populate()
            Catch ex As Exception
                WriteDiagnostics("frmClockCard.vb_updateClocking - Error: " & ex.Message, Nothing)
            End Try

        Else
            NotAllowedDialog()
        End If
    End Sub

    ''' <summary>
    ''' The single refusal message, shared by every edit handler when `AllowAlter` is False.
    ''' </summary>
    Private Sub NotAllowedDialog()
        DorleVo.clsDmsData.DmsMsgbox("You don't have the authority to alter!",
         MsgBoxStyle.Exclamation, "Clock Card Edit")
    End Sub
End Class
