' Accepts one vehicle into stock through the shared dms record store. The constructor turns the
' caller's details string into a "Vehicle" record and copies selected fields into a "Data" record
' that later steps read and send. That is why it must run before Load or any button. For used
' vehicles, Load asks the host for matching customer vehicles and can store the chosen id in Data.
' OK checks the chassis and date, sends Data to WIN.VEHICLES.ACCEPT, and then marks the stock
' number for audit enquiry. It also sets AutoCreateJob for the caller to read after the form
' closes.
Imports TalvoTia
Imports DorleVo
Imports PrideRel

Public Class frmAcceptVehicle
    ''' <summary>
    ''' The stock number is kept so the audit mark after acceptance does not depend on what is then
    ''' in Data.
    ''' </summary>
    Private _StockNo As String

    Public Sub New(StockNo As String, VehicleDetails As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' save the stock no.
        _StockNo = StockNo

        ' Populate defaults
        dms.createrecord("Vehicle", "PARAMETERS", "JUNK", clsDmsData.ReadAction.read_if_possible)
        ' The field numbers read below index into whatever layout the caller's string has; the
        ' form does not check it.
        dms.record("Vehicle").StringVal = VehicleDetails

        ' Fields 1 to 7 form the header sent for acceptance. Field 4 defaults to today, so the OK
        ' date check only fails if the user clears it.
        dms.createrecord("Data", "PARAMETERS", "JUNK", clsDmsData.ReadAction.read_if_possible)
        dms.set_data("Data", 1, 0, 0, StockNo)
        dms.set_data("Data", 2, 0, 0, dms.get_data("Vehicle", 8, 0, 0))
        dms.set_data("Data", 3, 0, 0, dms.get_data("Vehicle", 48, 0, 0))
        dms.set_data("Data", 4, 0, 0, clsDmsData.Date())
        dms.set_data("Data", 5, 0, 0, dms.get_data("Vehicle", 50, 0, 0))
        dms.set_data("Data", 6, 0, 0, dms.get_data("Vehicle", 7, 0, 0))
        dms.set_data("Data", 7, 0, 0, dms.get_data("Vehicle", 49, 0, 0))

        ' Document details
        dms.set_data("Data", 25, 1, 0, dms.get_data("Vehicle", 200, 1, 0))
        ' Value 2 of field 25 is forced to 1 only when Vehicle field 23 is non-empty; otherwise it
        ' keeps whatever was read.
        If dms.get_data("Vehicle", 23, 0, 0) <> "" Then
            dms.set_data("Data", 25, 2, 0, 1)
        End If
        ' Values of field 207 are not copied in order. For example, 207 value 1 (V5) lands in 25
        ' value 13, and 207 value 2 (spare keys) lands in 25 value 4.
        dms.set_data("Data", 25, 5, 0, dms.get_data("Vehicle", 207, 5, 0)) ' Handbook Present?
        dms.set_data("Data", 25, 13, 0, dms.get_data("Vehicle", 207, 1, 0)) ' V5 Present
        dms.set_data("Data", 25, 4, 0, dms.get_data("Vehicle", 207, 2, 0)) ' Spare Keys
        dms.set_data("Data", 25, 10, 0, dms.get_data("Vehicle", 193, 0, 0)) ' Last service mileage
        dms.set_data("Data", 25, 6, 0, dms.get_data("Vehicle", 207, 6, 0)) ' Service Book Present?
        dms.set_data("Data", 25, 7, 0, dms.get_data("Vehicle", 207, 7, 0)) ' Locking Wheel Nut Present?
        dms.set_data("Data", 25, 8, 0, dms.get_data("Vehicle", 207, 8, 0)) ' Satnav CD Present?
        dms.set_data("Data", 25, 9, 0, dms.get_data("Vehicle", 207, 9, 0)) ' Location of Satnav
        dms.set_data("Data", 25, 14, 0, dms.get_data("Vehicle", 44, 0, 0)) ' Key Tag Numbers
        dms.set_data("Data", 25, 11, 0, dms.get_data("Vehicle", 207, 3, 0)) ' Last service date
        dms.set_data("Data", 25, 12, 0, dms.get_data("Vehicle", 207, 4, 0)) ' Service History
        ' Value 1 of field 26 is the flag CheckSpareKey tests, and value 2 holds the notes it
        ' clears.
        dms.set_data("Data", 26, 1, 0, dms.get_data("Vehicle", 211, 1, 0))
        dms.set_data("Data", 26, 2, 0, dms.get_data("Vehicle", 211, 2, 0))
    End Sub

    Private Sub frmAcceptVehicle_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' 'Used'
            If dms.get_data("Vehicle", 4, 0, 0).IndexOf("Used") >= 0 Then
                ' Only vehicles whose field 4 contains "Used", matched case-sensitively, are
                ' searched by Vehicle fields 6 and 8.
                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, dms.get_data("Vehicle", 6, 0, 0))
                dms.set_data("tmp", 2, 0, 0, dms.get_data("Vehicle", 8, 0, 0))
                dms.CreateRecordOnly("Result")
                dms.set_record("Result", dms.CallProg("WIN.VEHICLE.FIND.CUSTOMER.VEHICLE", dms.record("tmp")))

                'Customer Vehicles 
                If dms.get_data("Result", 1, 0, 0) = "1" Then
                    ' A result flag of "1" means matches were found. Cancelling the chooser leaves
                    ' Data field 8 unchanged for the accept call.
                    Dim vehicleDetal As New frmVehicleChooseCustomerVehicle(dms.record("Result"))
                    If vehicleDetal.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                        dms.set_data("Data", 8, 0, 0, vehicleDetal.VehicleId)
                    End If
                    vehicleDetal.Dispose()
                End If

            End If

            ' The spare-key notes are shown or hidden here for every vehicle.
            CheckSpareKey()

        Catch Ex As Exception
            ' Errors are only logged, so the form still opens, possibly with the spare-key fields
            ' left in their default state.
            WriteDiagnostics("QualaVel.frmAcceptVehicle.Load() - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch Ex As Exception
            WriteDiagnostics("QualaVel.frmAcceptVehicle.btnCancel_Click() - Error: " & Ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Set only after a successful acceptance with the checkbox ticked; nothing here resets it to
    ''' False.
    ''' </summary>
    Public Property AutoCreateJob As Boolean = False
    Private Sub btnOk_Click(sender As Object, e As System.EventArgs) Handles btnOk.Click

        Try
            ' Blank Chassis?
            If dms.get_data("Data", 2, 0, 0) = "" Then
                ' A blank chassis only needs confirmation, but a blank date below blocks
                ' acceptance outright.
                If clsDmsData.DmsMsgbox("Accept Vehicle without Chassis No?", MsgBoxStyle.YesNo, "Chassis No missing") <> MsgBoxResult.Yes Then Exit Sub
            End If

            ' Date?
            If dms.get_data("Data", 4, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Date Required!", MsgBoxStyle.Exclamation, "Accept Vehicle")
                Exit Sub
            End If

            ' Accept Vehicle
            dms.createrecord("Result", "PARAMETERS", "JUNK", clsDmsData.ReadAction.read_if_possible)
            ' Only "0" in Result field 1 counts as failure, with the reason in field 2; any other
            ' value is treated as success.
            dms.set_record("Result", dms.CallProg("WIN.VEHICLES.ACCEPT", dms.record("Data")))
            If dms.get_data("Result", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Unable to accept vehicle" & Chr(13) & Chr(10) & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Accept Vehicle")
                Exit Sub
            End If
            If Me.cbCreateWorkshopJob.CheckState = CheckState.Checked Then
                AutoCreateJob = True
            End If
            Try
                ' Marking is best effort. Errors are only logged because the vehicle is already
                ' accepted, and the form closes either way.
                dms.CreateRecordOnly("mark")
                ' PleaseWaitClear is called on both the success and the error path, so the wait
                ' display is always removed.
                dms.PleaseWait("")
                dms.set_data("mark", 1, 0, 0, _StockNo)
                dms.set_data("mark", 2, 0, 0, "1")
                dms.CallProg("WIN.VEHICLE.AUDIT.MARK.ENQUIRY", dms.record("mark"))
                dms.PleaseWaitClear()
            Catch MarkEx As Exception
                dms.PleaseWaitClear()
                WriteDiagnostics("QualaVel.frmAcceptVehicle.btnOk_Click() - Mark Error: " & MarkEx.Message, Nothing)
            End Try
            ' Closing runs even when marking failed; an exception before this point logs and
            ' leaves the form open.
            Me.Close()
        Catch Ex As Exception
            WriteDiagnostics("QualaVel.frmAcceptVehicle.btnOk_Click() - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSelectLocation_Click(sender As Object, e As System.EventArgs) Handles btnSelectLocation.Click
        ' The chosen description overwrites the location that was defaulted from Vehicle field 48.
        dms.set_data("Data", 3, 0, 0, dms.PopupTableSelectorReturningDescription("Location", "VEHICLE.LOCATION", True, ""))
    End Sub
    ''' <summary>
    ''' When the flag is not "1", the notes are hidden and also blanked, so stale notes are not sent
    ''' with the acceptance.
    ''' </summary>
    Private Sub CheckSpareKey()
        If dms.get_data("Data", 26, 1, 0) = "1" Then
            Me.lblSpareKeyNotes.Visible = True
            Me.txtSpareKeyNotes.Visible = True
        Else
            Me.lblSpareKeyNotes.Visible = False
            Me.txtSpareKeyNotes.Visible = False
            dms.set_data("Data", 26, 2, 0, "")
        End If
    End Sub
    Private Sub DmsCheckBox26_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox26.CheckedChanged
        CheckSpareKey()
    End Sub
End Class
