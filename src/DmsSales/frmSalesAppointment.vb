' A form for creating or editing a sales appointment, demo appointment or task, depending on the
' type code it is given. Both constructors fill the form controls and the shared "Appointment"
' record held by dms, then clear _isInit so the time-change checks start running. Save reads the
' controls back into that record, checks the subject, the working shift and the attached enquiry,
' and then passes the record to a server program. The Delete and Attach buttons act differently
' for a new item and for an existing one, based on _newA.
Imports DorleVo

Public Class frmSalesAppointment

    ''' <summary>
    ''' Type code: the captions set below show "1" as appointment, "2" as demo appointment and "3"
    ''' as task. It sets the title and which controls are visible, decides whether save requires an
    ''' enquiry, and is saved as field 8.
    ''' </summary>
    Private _type As String = ""
    ''' <summary>
    ''' Item id passed in by the caller; saved as field 9 and sent as the key when deleting.
    ''' </summary>
    Private _idTask As String = ""
    Private _idEnq As String = ""
    ''' <summary>
    ''' True only when the first constructor is used. It turns Delete into a plain Cancel, makes
    ''' Attach open the picker instead of the viewer, and is saved as text in field 13.
    ''' </summary>
    Private _newA As Boolean = False
    Private _staffNo As String = ""
    ''' <summary>
    ''' Set when the given staff number is not the logged-in user's. Save then checks the shift
    ''' times stored in that salesman's record instead of the user's own.
    ''' </summary>
    Private _fromManager As Boolean = False
    ''' <summary>
    ''' Starts True so the time-change handlers ignore the values the constructors assign. Each
    ''' constructor sets it to False as its last step.
    ''' </summary>
    Private _isInit As Boolean = True

    ''' <summary>
    ''' Builds a new, unsaved item. The start date is converted and stored in Appointment field 3
    ''' value 1 and in field 5. The converted week index and the day number go into field 3 values 2
    ''' and 3.
    ''' </summary>
    Public Sub New(ByVal dateStart As String, ByVal timeStart As String, ByVal timeEnd As String, ByVal type As String, ByVal idTask As String, ByVal dayNo As String, ByVal weekIndex As String, ByVal staffNo As String, Optional ByVal idEnquiry As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        dms.data("Appointment", 3, 1) = CStr(dms.Iconv(dateStart, "D"))
        dms.data("Appointment", 3, 2) = CStr(dms.Iconv(weekIndex, "D"))
        dms.data("Appointment", 3, 3) = dayNo
        dms.data("Appointment", 5, 0) = CStr(dms.Iconv(dateStart, "D"))
        _type = type
        _idTask = idTask
        _idEnq = idEnquiry
        _newA = True

        ' These assignments happen while _isInit is still True, so an end time earlier than the
        ' start time is not corrected here.
        txtTimeS.Time = Convert.ToDateTime(timeStart)
        txtTimeE.Time = Convert.ToDateTime(timeEnd)

        Select Case _type
            Case "1"
                Text = "New Appointment - " & idTask
            Case "2"
                Text = "New Demo Appointment - " & idTask
            Case "3"
                Text = "New Task - " & idTask
                btnAttachEnquiry.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
                chkLocation.Visible = False
                chkLocation.enabled = False
        End Select

        ' For a new item the address panel starts hidden. The delete button only closes the form
        ' (see BtnDelete_ItemClick), so it is labelled Cancel.
        dms.data("Appointment", 2, 1) = "1"
        DmsAddress1.Visible = False
        btnDelete.Caption = "Cancel"

        _staffNo = staffNo
        If _staffNo <> dmsuser.StaffNo Then
            _fromManager = True
        End If

        _isInit = False
    End Sub

    ''' <summary>
    ''' Opens an existing item. For types other than "3", the subject and description go into the
    ''' text boxes. A location of exactly "In Dealership" stores "1" in field 2 and hides the
    ''' address panel. Any other location goes into Address field 1 and shows the panel. For a task,
    ''' header becomes the subject and subject becomes the description, and the location controls
    ''' are hidden.
    ''' </summary>
    Public Sub New(ByVal header As String, ByVal id As String, ByVal subject As String, ByVal description As String, ByVal location As String, ByVal startDate As String, ByVal startTime As String, ByVal endTime As String, type As String, ByVal dayNo As String, ByVal weekIndex As String, ByVal EnqNo As String, ByVal staffNo As String)

        ' This call is required by the designer.
        InitializeComponent()

        If type <> "3" Then
            txtSubject.Text = subject
            txtDescription.Text = description
            If location = "In Dealership" Then
                dms.data("Appointment", 2, 0) = "1"
                DmsAddress1.Visible = False
            Else
                dms.data("Address", 1, 0) = location
                DmsAddress1.Visible = True
                DmsAddress1.Enabled = True
            End If
        Else
            txtSubject.Text = header
            txtDescription.Text = subject
            dms.data("Appointment", 2, 0) = "1"
            chkLocation.Visible = False
            chkLocation.enabled = False
            DmsAddress1.Visible = False
            DmsAddress1.Enabled = False
        End If
        _idTask = id
        _idEnq = EnqNo
        ' Unlike the first constructor, the start date goes into field 3 value 0.
        dms.data("Appointment", 3, 0) = CStr(dms.Iconv(startDate, "D"))
        dms.data("Appointment", 5, 0) = CStr(dms.Iconv(startDate, "D"))
        txtTimeS.Time = Convert.ToDateTime(startTime)
        txtTimeE.Time = Convert.ToDateTime(endTime)
        _type = type

        Select Case _type
            Case "1"
                Text = "Appointment - " & header
                btnAttachEnquiry.Caption = "View Enquiry"
            Case "2"
                rPageAppointment.Text = "Demo appointment"
                Text = "Demo Appointment - " & header
                btnAttachEnquiry.Caption = "View Enquiry"
            Case "3"
                rPageAppointment.Text = "Task"
                Text = "Task - " & header
                btnAttachEnquiry.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        End Select

        _staffNo = staffNo
        If _staffNo <> dmsuser.StaffNo Then
            _fromManager = True
        End If

        _isInit = False
    End Sub

    ''' <summary>
    ''' Save requires a subject. If field 2 is not the "1" marker, it takes the text from Address
    ''' field 1. Field 4 gets the converted start time, which must fall within the shift, bounds
    ''' included. The end time is not checked against the shift. Any exception is only logged, and
    ''' the form stays open.
    ''' </summary>
    Private Sub BtnSaveClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSaveClose.ItemClick
        Try
            dms.data("Appointment", 1, 0) = txtSubject.Text
            If dms.data("Appointment", 1, 0) <> "" Then
                If dms.data("Appointment", 2, 0) <> "1" Then
                    dms.data("Appointment", 2, 0) = dms.data("Address", 1, 0)
                End If
                dms.data("Appointment", 4, 0) = dms.Iconv(txtTimeS.Text, "MT")
                If _fromManager = True Then
                    ' The salesman record is loaded by staff number. An empty shift start or end
                    ' in field 64 is given a default before the comparison.
                    dms.createrecord("salesman", "STAFF", _staffNo, clsDmsData.ReadAction.Read)
                    If String.IsNullOrEmpty(dms.data("salesman", 64, 1, 0)) Then
                        dms.data("salesman", 64, 1, 0) = "28800"
                    End If
                    If String.IsNullOrEmpty(dms.data("salesman", 64, 2, 0)) Then
                        dms.data("salesman", 64, 2, 0) = "64800"
                    End If
                    ' These are numeric comparisons, so a start exactly equal to a shift bound
                    ' passes.
                    If dms.datanumeric("Appointment", 4, 0, 0) < dms.datanumeric("salesman", 64, 1, 0) Then
                        clsDmsData.DmsMsgbox("Appointment starts before you start to work. Please change time or your shift's settings.", MsgBoxStyle.OkOnly, "")
                        Exit Sub
                    End If
                    If dms.datanumeric("Appointment", 4, 0, 0) > dms.datanumeric("salesman", 64, 2, 0) Then
                        clsDmsData.DmsMsgbox("Appointment starts after you end to work. Please change time or your shift's settings.", MsgBoxStyle.OkOnly, "")
                        Exit Sub
                    End If
                Else
                    ' When the item is for the user's own staff number, the limits are the
                    ' logged-in user's shift times.
                    If dms.data("Appointment", 4, 0, 0) < dmsuser.ShiftStartTime Then
                        clsDmsData.DmsMsgbox("Appointment starts before you start to work. Please change time or your shift's settings.", MsgBoxStyle.OkOnly, "")
                        Exit Sub
                    End If
                    If dms.data("Appointment", 4, 0, 0) > dmsuser.ShiftEndTime Then
                        clsDmsData.DmsMsgbox("Appointment starts after you end to work. Please change time or your shift's settings.", MsgBoxStyle.OkOnly, "")
                        Exit Sub
                    End If
                End If
                dms.data("Appointment", 6, 0) = dms.Iconv(txtTimeE.Text, "MT")
                dms.data("Appointment", 7, 0) = txtDescription.Text.Replace(vbCrLf, " ")
                dms.data("Appointment", 8, 0) = _type
                dms.data("Appointment", 9, 0) = _idTask
                ' Only the appointment type needs an enquiry; demos and tasks skip this. Returning
                ' here leaves the fields above already written into the Appointment record.
                If _type = 1 Then 'Appointment
                    If _idEnq = "" Then
                        clsDmsData.DmsMsgbox("Please attach an enquiry to this appointment", MsgBoxStyle.OkOnly, "Enquiry not attached")
                        Exit Sub
                    Else
                        dms.data("Appointment", 10, 0) = _idEnq
                    End If
                End If
                dms.data("Appointment", 11, 0) = _staffNo
                ' The new-item flag is sent as text, so the program can tell creating from
                ' editing.
                dms.data("Appointment", 13, 0) = CStr(_newA)
                dms.CallProg("WIN.SALES.CREATE.EDIT.APPOINTMENT", dms.record("Appointment"))
                Close()
            Else
                clsDmsData.DmsMsgbox("Subject missing", MsgBoxStyle.OkOnly, Nothing)
                Exit Sub
            End If
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesAppointment.btnSaveClose_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' A new item just closes. An existing one asks for confirmation, then sends its id and staff
    ''' number. The reply replaces the delete record. Value "1" in field 1 means success; any other
    ''' value is shown as the error text and the form stays open.
    ''' </summary>
    Private Sub BtnDelete_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDelete.ItemClick
        Try
            If Not _newA Then
                If clsDmsData.DmsMsgbox("Do you want to delete the appointment?", MsgBoxStyle.YesNo, "") = MsgBoxResult.Yes Then
                    dms.CreateRecordOnly("delete")
                    dms.data("delete", 1, 0) = _idTask
                    dms.data("delete", 2, 0) = _staffNo
                    dms.record("delete") = dms.CallProg("WIN.SALES.DELETE.APPOINTMENT", dms.record("delete"))
                    If dms.data("delete", 1, 0) <> "1" Then
                        clsDmsData.DmsMsgbox(dms.data("delete", 1, 0), MsgBoxStyle.OkOnly, "Error")
                        Exit Sub
                    End If
                    Close()
                End If
            Else
                Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesAppointment.btnDelete_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' A new item opens the enquiry picker for this id and keeps whatever enquiry number it
    ''' returns, possibly empty. An existing item opens its attached enquiry for viewing, matching
    ''' the "View Enquiry" caption.
    ''' </summary>
    Private Sub BtnAttachEnquiry_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAttachEnquiry.ItemClick
        Try
            If _newA Then
                Using _frm As New frmSalesAppointmentAttachEnquiry(_idTask)
                    _frm.ShowDialog()
                    _idEnq = _frm.EnqNo
                End Using
            Else
                dms.PleaseWait("")
                Dim _enq As New JalriTo.Enquiry
                dms.PleaseWaitClear()
                _enq.RetrieveEnquiry(_idEnq)
            End If
        Catch ex As Exception
            ' The wait indicator is cleared here as well, so it cannot stay on screen after a
            ' failure.
            dms.PleaseWaitClear()
            WriteDiagnostics("DmsSales.frmSalesAppointment.btnAttachEnquiry_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Unchecked means the location is not the default, so the address panel is shown and the
    ''' description narrows to make room. Checking the box hides the panel and widens the
    ''' description again.
    ''' </summary>
    Private Sub ChkLocation_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLocation.CheckStateChanged
        Try
            If chkLocation.CheckState = CheckState.Unchecked Then
                DmsAddress1.Visible = True
                txtDescription.Width = 237
            Else
                DmsAddress1.Visible = False
                txtDescription.Width = 535
            End If
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesAppointment.DmsCheckBox1_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The date in field 3 value 1 is compared as a number with today's date. An earlier date is
    ''' reset to today. For example, a value one below today's becomes today's value.
    ''' </summary>
    Private Sub TxtStartTime_DmsUpdated() Handles txtStartTime.DmsUpdated
        Try
            If CDbl(dms.data("Appointment", 3, 1)) < clsDmsData.Date() Then
                clsDmsData.DmsMsgbox("Can't select an historical date! Please reselect.", MsgBoxStyle.OkOnly, "Error")
                dms.data("Appointment", 3, 1) = CStr(clsDmsData.Date())
            End If
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesAppointment.txtStartTime_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The same past-date guard, applied to the date in field 5 value 1.
    ''' </summary>
    Private Sub TxtEndTime_DmsUpdated() Handles txtEndTime.DmsUpdated
        Try
            If CDbl(dms.data("Appointment", 5, 1)) < clsDmsData.Date() Then
                clsDmsData.DmsMsgbox("Can't select an historical date! Please reselect.", MsgBoxStyle.OkOnly, "Error")
                dms.data("Appointment", 5, 1) = CStr(clsDmsData.Date())
            End If
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesAppointment.txtEndTime_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' If the end is earlier than the start, the end is moved to the start. For example, a start of
    ''' 10:00 and an end of 09:30 makes the end 10:00.
    ''' </summary>
    Private Sub TxtTimeE_EditValueChanged(sender As Object, e As EventArgs) Handles txtTimeE.EditValueChanged
        If Not _isInit Then
            If txtTimeE.EditValue < txtTimeS.EditValue Then
                clsDmsData.DmsMsgbox("Appointment end time can't be smaller then the start time!", MsgBoxStyle.OkOnly, "")
                txtTimeE.EditValue = txtTimeS.EditValue
            End If
        End If
    End Sub

    ''' <summary>
    ''' The same check from the start side, so moving the start past the end pulls the end forward
    ''' to match.
    ''' </summary>
    Private Sub TxtTimeS_EditValueChanged(sender As Object, e As EventArgs) Handles txtTimeS.EditValueChanged
        If Not _isInit Then
            If txtTimeE.EditValue < txtTimeS.EditValue Then
                clsDmsData.DmsMsgbox("Appointment end time can't be smaller then the start time!", MsgBoxStyle.OkOnly, "")
                txtTimeE.EditValue = txtTimeS.EditValue
            End If
        End If
    End Sub
End Class
