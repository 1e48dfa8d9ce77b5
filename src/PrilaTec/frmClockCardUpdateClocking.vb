''' <summary>
''' Adds or edits one technician clocking line. The constructor loads the technician record, fills a
''' local "Clock" record with the job, date, times, technician and pay, and sets which controls show
''' or can be edited. When the form loads, events are switched on and the controls are refreshed.
''' After that, changing the clock-on or clock-off time recalculates pay, for managers only. The
''' update button checks the record and any needed authority code, sends the record to a server
''' program, and closes the form if that succeeds.
''' </summary>
Public Class frmClockCardUpdateClocking : Inherits TalvoTia.frmDmsBase
    Private ReadOnly _Manager As Boolean
    Private ReadOnly _NonProductive As Boolean
    Private ReadOnly _OriginalPay As Decimal
    Sub New(ByVal Techno As String, ByVal jobno As String, ByVal jobdate As String, ByVal starttime As String, ByVal endtime As String, pay As String, NonProductive As Boolean, Manager As Boolean)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.createrecord("Tech", "TECHNICIANS", Techno, DorleVo.clsDmsData.ReadAction.exclusivewrite)

        _NonProductive = NonProductive
        _Manager = Manager

        If NonProductive = True Then
            lblJobNo.Text = "NP"
        Else
            lblJobNo.Text = "Job No"
        End If
        txtJobNo.Visible = Not NonProductive
        txtNonProductive.Visible = NonProductive

        dms.CreateRecordOnly("Clock")
        dms.set_data("Clock", 1, 0, 0, jobno)
        dms.set_data("Clock", 2, 0, 0, jobdate)
        dms.set_data("Clock", 3, 0, 0, starttime)
        dms.set_data("Clock", 4, 0, 0, endtime)
        ' Fields 5 and 6 start as copies of the start and end times. Fields 3 and 4 keep the
        ' original times, which UpdatePay uses to work out the original pay rate.
        dms.set_data("Clock", 5, 0, 0, starttime)
        dms.set_data("Clock", 6, 0, 0, endtime)
        dms.set_data("Clock", 7, 0, 0, Techno)
        dms.set_data("Clock", 9, 0, 0, pay)
        ' The original pay is read back as a number, so every later recalculation scales from the
        ' first value and not from one already changed.
        _OriginalPay = dms.get_datanumeric("Clock", 9)

        If jobdate = "" Then
            txtDate.Enabled = True
        Else
            txtDate.Enabled = False
        End If

        If _Manager = True Then
            dms.set_data("Clock", 10, 0, 0, 1)
            lblPay.Visible = True
            txtPay.Visible = True
        Else
            dms.set_data("Clock", 10, 0, 0, 0)
            lblPay.Visible = False
            txtPay.Visible = False
        End If

        ' An empty job number means a new clocking, so the job, date and time fields are all
        ' opened for entry.
        If jobno = "" Then
            txtClockOff.Enabled = True
            txtClockOn.Enabled = True
            txtDate.Enabled = True
            txtJobNo.Enabled = True
        End If

    End Sub

    Private Sub DmsTextBox3_DmsUpdated() Handles txtClockOn.DmsUpdated

        UpdatePay()
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            Dim cnt As Integer
            If _Manager = False Then
                If _NonProductive = True Then
                    dms.createrecord("Np", "PROFILE.TABLES", "NON.PRODUCTIVE.CODES", DorleVo.clsDmsData.ReadAction.exclusivewrite)
                    ' The non-productive code table is looked up using the clocking's field 1 as
                    ' the position. When that entry is "1", an authority code may be needed.
                    If dms.get_data("Np", 5, dms.get_datanumeric("Clock", 1), 0) = "1" Then
                        dms.createrecord("Keyword", "PARAMETERS", "AUTHORITY.NUMBERS", DorleVo.clsDmsData.ReadAction.exclusivewrite)
                        If dms.get_data("Keyword", 23) <> "" Then
                            ' The code is asked for only when field 23 holds one. A wrong entry
                            ' leaves quietly, without saving.
                            If dms.InputBox("Authority", "Managers Authorisation Code", True) <> dms.get_data("Keyword", 23) Then Exit Sub
                        End If
                    End If
                End If
            End If

            ' Fields 1 to 6 must all be filled in, except the original times in fields 3 and 4,
            ' which are blank for a new clocking.
            For cnt = 1 To 6
                If dms.get_data("Clock", cnt) = "" And cnt <> 3 And cnt <> 4 Then Exit Sub
            Next
            ' An end time before the start time is refused. Equal times are allowed.
            If dms.get_datanumeric("Clock", 6) < dms.get_datanumeric("Clock", 5) Then Exit Sub

            dms.CreateRecordOnly("Result")
            dms.set_data("Clock", 11, 0, 0, dmsuser.BranchNo)
            dms.set_record("Result", dms.CallProg("WIN.WORKS.UPDATE.CLOCK.LINE", dms.get_record("Clock")))
            ' A "0" in field 1 of the result means the server refused the line, and field 2 holds
            ' its message.
            If dms.get_data("Result", 1) = "0" Then
                DorleVo.clsDmsData.DmsMsgbox(dms.get_data("Result", 2), MsgBoxStyle.Exclamation, "Add/Update Clocking")
                Exit Sub
            End If
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmClockCardUpdateClocking.vb_btnUpdate_Click - Error: " & ex.Message)
            DorleVo.clsDmsData.DmsMsgbox("The clocking could not be saved.", MsgBoxStyle.Exclamation, "Add/Update Clocking")
        End Try
    End Sub

    Private Sub frmClockCardUpdateClocking_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Events are switched on at load time, and then the bound controls are refreshed from the
        ' record data.
        dms.NoEvents = False
        dms.RefreshControls()
    End Sub
    Private Sub txtClockOff_DmsUpdated() Handles txtClockOff.DmsUpdated
        Try
            UpdatePay()
        Catch ex As Exception
            WriteDiagnostics("frmClockCardUpdateClocking.vb_txtClockOff_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub UpdatePay()
        Try
            If _Manager = False Then Exit Sub
            ' With no original start time there is no rate to scale from, so the pay stays as it
            ' is.
            If dms.get_data("Clock", 3) = "" Then Exit Sub
            Dim payrate As Decimal
            ' The rate is the original pay divided by the original duration. For example, a pay of
            ' 40 for times 10 to 14 gives a rate of 10, and new times 10 to 13 then give a pay of
            ' 30. A zero original duration throws, and the error is only logged.
            payrate = _OriginalPay / (dms.get_datanumeric("Clock", 4) - dms.get_datanumeric("Clock", 3))
            dms.set_datanumeric("Clock", 9, 0, 0, payrate * (dms.get_datanumeric("Clock", 6) - dms.get_datanumeric("Clock", 5)))
        Catch ex As Exception
            WriteDiagnostics("frmClockCardUpdateClocking.vb_UpdatePay - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmClockCardUpdateClocking_BindingContextChanged(sender As Object, e As EventArgs) Handles MyBase.BindingContextChanged

    End Sub
End Class
