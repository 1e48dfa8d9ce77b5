''' <summary>
''' Adds an absence to a technician record, one value per day from the first date to the last:
''' attribute 5 the day, 18 the reason, 19 the from/to times in seconds (subvalues 1 and 2), payable
''' "1"/"0" (3) and the pay type (4), as frmUpdateTechnician lists them. Technician hands the record
''' back; Cancel leaves it as it came.
''' </summary>
Public Class frmTechniciansHolidayDates
    Inherits TalvoTia.frmDmsBase

    Private WithEvents dtFrom As DateTimePicker
    Private WithEvents dtTo As DateTimePicker
    Private txtReason As TextBox
    Private txtPayType As TextBox
    Private chkPayable As CheckBox
    Private chkPartDay As CheckBox
    Private dtStart As DateTimePicker
    Private dtEnd As DateTimePicker
    Private WithEvents btnOK As Button
    Private WithEvents btnCancel As Button

    ''' <summary>
    ''' The passed array becomes this form's "Technician" record, which OK appends to and the
    ''' Technician property hands back. AddRow puts each caption at x 12 and its control at x 110,
    ''' then moves y down 30 pixels for the next row.
    ''' </summary>
    Public Sub New(Technician As PrideRel.DynamicArray)
        dms.CreateRecordOnly("Technician")
        dms.record("Technician") = Technician

        ' After the eight rows y is 12 + 8 × 30 = 252, so the buttons sit at 258 and the client
        ' height is 298.
        Dim y As Integer = 12
        Dim AddRow = Sub(caption As String, ctl As Control)
                         Me.Controls.Add(New Label With {.Text = caption, .Location = New Point(12, y + 3), .AutoSize = True})
                         ctl.Location = New Point(110, y)
                         Me.Controls.Add(ctl)
                         y += 30
                     End Sub
        dtFrom = New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Width = 120}
        dtTo = New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Width = 120}
        txtReason = New TextBox With {.Width = 220}
        chkPayable = New CheckBox With {.Text = "Payable", .Checked = True}
        txtPayType = New TextBox With {.Width = 60}
        chkPartDay = New CheckBox With {.Text = "Part day"}
        ' The 9:00 and 17:00 defaults are read only when Part day is checked.
        dtStart = New DateTimePicker With {.Format = DateTimePickerFormat.Time, .ShowUpDown = True, .Width = 100, .Value = Today.AddHours(9)}
        dtEnd = New DateTimePicker With {.Format = DateTimePickerFormat.Time, .ShowUpDown = True, .Width = 100, .Value = Today.AddHours(17)}
        AddRow("From", dtFrom)
        AddRow("To", dtTo)
        AddRow("Reason", txtReason)
        AddRow("", chkPayable)
        AddRow("Pay type", txtPayType)
        AddRow("", chkPartDay)
        AddRow("Start time", dtStart)
        AddRow("End time", dtEnd)
        btnOK = New Button With {.Text = "OK", .Location = New Point(170, y + 6), .Size = New Size(75, 28)}
        btnCancel = New Button With {.Text = "Cancel", .Location = New Point(255, y + 6), .Size = New Size(75, 28)}
        Me.Controls.AddRange(New Control() {btnOK, btnCancel})
        Me.ClientSize = New Size(345, y + 46)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = "Technician Absence"
        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
    End Sub

    Public ReadOnly Property Technician As PrideRel.DynamicArray
        Get
            Return dms.record("Technician")
        End Get
    End Property

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Try
            ' Only the date parts are compared, so the pickers' times play no part; equal dates
            ' give one day.
            If dtTo.Value.Date < dtFrom.Value.Date Then
                DorleVo.clsDmsData.DmsMsgbox("The last date is before the first.", MsgBoxStyle.Exclamation, "Technician Absence")
                Exit Sub
            End If
            Dim day As Date = dtFrom.Value.Date
            Do While day <= dtTo.Value.Date
                ' X is worked out again on each pass, so every day goes one past the values
                ' already in attribute 5. Attributes 18 and 19 use the same position, which keeps
                ' each day's reason and times lined up with it. For example, with three days
                ' already held, the first new day goes to position 4.
                Dim X As Integer = dms.Dcount("Technician", 5, 0) + 1
                ' Day number in the server's internal date form (days since 31 Dec 1967).
                dms.data("Technician", 5, X, 0) = CStr(DateDiff(DateInterval.Day, #12/31/1967#, day))
                dms.data("Technician", 18, X, 0) = txtReason.Text
                If chkPartDay.Checked Then
                    ' Times are seconds since midnight, so 9:00 gives 32400 and 17:00 gives 61200.
                    ' Without Part day, subvalues 1 and 2 are left unset.
                    dms.data("Technician", 19, X, 1) = CStr(CInt(dtStart.Value.TimeOfDay.TotalSeconds))
                    dms.data("Technician", 19, X, 2) = CStr(CInt(dtEnd.Value.TimeOfDay.TotalSeconds))
                End If
                dms.data("Technician", 19, X, 3) = If(chkPayable.Checked, "1", "0")
                dms.data("Technician", 19, X, 4) = txtPayType.Text
                day = day.AddDays(1)
            Loop
            ' The OK result lets the caller tell a saved absence from a cancelled one.
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ' On an exception the form stays open, and any days already written in the loop stay
            ' in the record.
            WriteDiagnostics("frmTechniciansHolidayDates.vb_btnOK_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
