' Drives a dialog for creating or editing a customer appointment, demo or task, keeping its values
' in the "Appointment" record through dms. One constructor prepares a new entry and the other
' fills the form from an existing one. Both set _isInit to False only at the end, so the
' time-order handlers stay quiet while the controls are loaded. Saving copies the form and the
' stored ids into the record and passes it to WIN.SALES.CREATE.EDIT.APPOINTMENT. Deleting sends
' only _idTask to WIN.SALES.DELETE.APPOINTMENT.
Imports DorleVo
Imports TalvoTia
Imports DmsObjects


Public Class frmCustomerAppointment
	Inherits TalvoTia.frmDmsBase
	Private _type As String = ""
	Private _idTask As String = ""
	Private _idEnq As String = ""
    Private _idCust As String = ""
    Private _idStock As String = ""
    Private _method As String = ""
    ''' <summary>
    ''' Stays False unless the new-entry constructor runs; saving sends it as the text "True" or
    ''' "False" in field 13.
    ''' </summary>
    Private _newA As Boolean = False
    Private _staffNo As String = ""
    ''' <summary>
    ''' Starts True so the EditValueChanged handlers exit while a constructor assigns txtTimeS and
    ''' txtTimeE.
    ''' </summary>
    Private _isInit As Boolean = True

    ''' <summary>
    ''' Used for a new entry: seeds the date fields of the record, stores every id for saving, and
    ''' marks _newA True.
    ''' </summary>
    Public Sub New(ByVal dateStart As String, ByVal timeStart As String, ByVal timeEnd As String,
                   ByVal type As String, ByVal idTask As String,
                   ByVal dayNo As String, ByVal weekIndex As String, customerId As String, idEnquiry As String, method As String, staffNo As String,
                   stockNo As String, regNo As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Only type "2" gets a prefilled subject, for example stock 123 and reg AB1 give "Demo stk
        ' #123 (AB1)".
        If type = "2" Then txtSubject.Text = $"Demo stk #{stockNo} ({regNo})"

        dms.set_data("Appointment", 3, 1, 0, dms.Iconv(dateStart, "D"))
        dms.set_data("Appointment", 3, 2, 0, dms.Iconv(weekIndex, "D"))
        dms.set_data("Appointment", 3, 3, 0, dayNo)
        dms.set_data("Appointment", 5, 0, 0, dms.Iconv(dateStart, "D"))
      
        _type = type
        _idTask = idTask
        _idCust = customerId
        _idEnq = idEnquiry
        _idStock = stockNo
        _method = method
        _newA = True
        _staffNo = staffNo
        txtTimeS.Time = Convert.ToDateTime(timeStart)
        txtTimeE.Time = Convert.ToDateTime(timeEnd)
        ' A type other than "1", "2" or "3" leaves the title as the designer set it.
        Select Case _type
            Case "1"
                Text = "New Appointment - " & idTask
            Case "2"
                Text = "New Demo Appointment - " & idTask
            Case "3"
                Text = "New Task - " & idTask
               
        End Select
        'Add any initialization after the InitializeComponent() call.
        dms.set_data("Appointment", 2, 1, 0, "1")
        ' Matches the checked state of chkLocation, where the address panel is hidden.
        DmsAddress1.Visible = False
        _isInit = False
    End Sub

    ''' <summary>
    ''' Used for an existing entry: _newA stays False, and _idCust, _idStock and _method stay empty,
    ''' so saving sends empty values in fields 12, 14 and 8,2.
    ''' </summary>
    Public Sub New(ByVal header As String, ByVal idTask As String, ByVal subject As String, ByVal description As String,
                   ByVal location As String, ByVal startDate As String, ByVal startTime As String,
                   ByVal endTime As String, ByVal type As String, ByVal enqNo As String, staffNo As String)
        ' This call is required by the designer.
        InitializeComponent()
        txtSubject.Text = subject
        dms.set_data("Appointment", 7, 0, 0, description)
        dms.set_data("Appointment", 2, 0, 0, location)
        dms.set_data("Appointment", 3, 0, 0, dms.Iconv(startDate, "D"))
        dms.set_data("Appointment", 5, 0, 0, dms.Iconv(startDate, "D"))
        txtTimeS.Time = Convert.ToDateTime(startTime)
        txtTimeE.Time = Convert.ToDateTime(endTime)
        _idEnq = enqNo
        _type = type
        _idTask = idTask
        _staffNo = staffNo
        ' For types "2" and "3" the page caption is renamed as well as the window title.
        Select Case _type
            Case "1"
                Text = "Appointment - " & header
            Case "2"
                rPageAppointment.Text = "Demo appointment"
                Text = "Demo Appointment - " & header
            Case "3"
                rPageAppointment.Text = "Task"
                Text = "Task - " & header
        End Select
        'Add any initialization after the InitializeComponent() call.
        _isInit = False
    End Sub

   
    Private Sub BtnSaveClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveClose.ItemClick
        Try
            ' The subject must be in field 1 before the check below, because that check reads the
            ' record and not the textbox.
            dms.set_data("Appointment", 1, 0, 0, txtSubject.Text)


            If dms.get_data("Appointment", 1, 0, 0) <> "" Then
                ' Only the start time is compared with both shift bounds; the end time is stored
                ' without either check.
                dms.set_data("Appointment", 4, 0, 0, dms.Iconv(txtTimeS.Text, "MT"))
                If dms.get_data("Appointment", 4, 0, 0) < dmsuser.ShiftStartTime Then
                    clsDmsData.DmsMsgbox("Appointment starts before you start to work. Please change time or your shift's settings.", MsgBoxStyle.OkOnly, "")
                    Exit Sub
                End If

                If dms.get_data("Appointment", 4, 0, 0) > dmsuser.ShiftEndTime Then
                    clsDmsData.DmsMsgbox("Appointment starts after you end to work. Please change time or your shift's settings.", MsgBoxStyle.OkOnly, "")
                    Exit Sub
                End If

                dms.set_data("Appointment", 6, 0, 0, dms.Iconv(txtTimeE.Text, "MT"))
                ' Line breaks in the description become spaces before the record is sent.
                dms.set_data("Appointment", 7, 0, 0, txtDescription.Text.Replace(vbCrLf, " "))
                dms.set_data("Appointment", 8, 1, 0, _type)
                dms.set_data("Appointment", 8, 2, 0, _idStock)
                dms.set_data("Appointment", 9, 0, 0, _idTask)
                dms.set_data("Appointment", 10, 0, 0, _idEnq)
                dms.set_data("Appointment", 11, 0, 0, _staffNo)
                dms.set_data("Appointment", 12, 0, 0, _idCust)
                dms.set_data("Appointment", 13, 0, 0, CStr(_newA))
                dms.set_data("Appointment", 14, 0, 0, _method)
                ' The whole record goes to the server program, and its return value is not read;
                ' the dialog then closes with OK.
                dms.CallProg("WIN.SALES.CREATE.EDIT.APPOINTMENT", dms.get_record("Appointment"))

                DialogResult = Windows.Forms.DialogResult.OK
                Close()
            Else
                clsDmsData.DmsMsgbox("Subject missing", MsgBoxStyle.OkOnly, Nothing)
            End If
        Catch ex As Exception
            ' Any exception is only logged, so the dialog stays open without a message.
            WriteDiagnostics("DmsSales.frmSalesAppointment.btnSaveClose_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnDelete_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        Try
            If clsDmsData.DmsMsgbox("Do you want to delete the appointment?", MsgBoxStyle.YesNo, Nothing) = MsgBoxResult.Yes Then
                ' A separate "delete" record holds only the task id, so the "Appointment" record
                ' is left unchanged.
                dms.CreateRecordOnly("delete")
                dms.set_data("delete", 1, 0, 0, _idTask)
                ' The reply replaces the "delete" record, and field 1 of the reply then holds the
                ' result.
                dms.set_record("delete", dms.CallProg("WIN.SALES.DELETE.APPOINTMENT", dms.get_record("delete")))
                ' Any value other than "1" counts as a failure, and that text itself is shown to
                ' the user as the error.
                If dms.get_data("delete", 1, 0, 0) <> "1" Then
                    clsDmsData.DmsMsgbox(dms.get_data("delete", 1, 0, 0), MsgBoxStyle.OkOnly, "Error")
                    Exit Sub
                End If
                Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesAppointment.btnDelete_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles chkLocation.CheckedChanged
        Try
            ' Unchecked shows the address panel and narrows the description to 237 so both fit;
            ' checked hides it and gives the description 535.
            If chkLocation.CheckState = CheckState.Unchecked Then
                DmsAddress1.Visible = True
                txtDescription.Width = 237
            Else
                DmsAddress1.Visible = False
                txtDescription.Width = 535
            End If
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesAppointment.DmsCheckBox1_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub TxtStartTime_DmsUpdated() Handles txtStartTime.DmsUpdated
        Try
            ' A date before today is replaced with today, so the field can never hold a past date.
            If CDbl(dms.get_data("Appointment", 3, 1, 0)) < clsDmsData.Date() Then
                clsDmsData.DmsMsgbox("Can't select an historical date! Please reselect.", MsgBoxStyle.OkOnly, "Error")
                dms.set_data("Appointment", 3, 1, 0, CStr(clsDmsData.Date()))
            End If

        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesAppointment.txtStartTime_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub TxtEndTime_DmsUpdated() Handles txtEndTime.DmsUpdated
        Try
            ' Follows the same rule as the start date, but for field 5,1.
            If CDbl(dms.get_data("Appointment", 5, 1, 0)) < clsDmsData.Date() Then
                clsDmsData.DmsMsgbox("Can't select an historical date! Please reselect.", MsgBoxStyle.OkOnly, "Error")
                dms.set_data("Appointment", 5, 1, 0, CStr(clsDmsData.Date()))
            End If
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesAppointment.txtEndTime_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub
 
    Private Sub TxtTimeE_EditValueChanged(sender As Object, e As EventArgs) Handles txtTimeE.EditValueChanged
        ' Skipped during construction so loading an end time before the start time does not show a
        ' message.
        If _isInit Then Exit Sub
        ' An end earlier than the start is moved up to the start: start 10:00 with end 09:30 makes
        ' the end 10:00.
        If txtTimeE.EditValue < txtTimeS.EditValue Then
            clsDmsData.DmsMsgbox("Appointment end time can't be smaller then the start time!", MsgBoxStyle.OkOnly, "")
            txtTimeE.EditValue = txtTimeS.EditValue
        End If
    End Sub

    Private Sub TxtTimeS_EditValueChanged(sender As Object, e As EventArgs) Handles txtTimeS.EditValueChanged
        If _isInit Then Exit Sub
        ' Moving the start past the end pulls the end forward, so the end never falls before the
        ' start.
        If txtTimeE.EditValue < txtTimeS.EditValue Then
            clsDmsData.DmsMsgbox("Appointment end time can't be smaller then the start time!", MsgBoxStyle.OkOnly, "")
            txtTimeE.EditValue = txtTimeS.EditValue
        End If
    End Sub
End Class
