' Confirms a loan car booking. The parameterised constructor seeds a "confirm" record in dms with
' the pickup and return dates and times and the loan car ID, and keeps the VRM, the model and a
' latest return date. On load the labels show the vehicle. Confirm validates the four date and
' time fields, checks the period, then fills VehicleSelected and closes. Cancel closes with
' VehicleSelected empty, so callers read the array after the form closes.
Imports DorleVo
Imports TalvoTia

Public Class frmLoanCarConfirm : Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Zero length unless a confirmation passes; then eight entries: ID, VRM, model, date from,
    ''' time from, date to, time to, and record field 5.
    ''' </summary>
    Public VehicleSelected() As String
    ''' <summary>
    ''' Holds one day before the DateTo given to the constructor, or is empty; CheckDates uses it to
    ''' warn of a possible double booking.
    ''' </summary>
    Private ReadOnly _maxDate As String = String.Empty
    Private ReadOnly _vehicle, _vrm As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal ID As String, ByVal DateFrom As String, ByVal DateTo As String, ByVal TimeFrom As String, ByVal TimeTo As String, ByVal VRM As String, ByVal VehicleModel As String)
        Me.New()
        Dim Temp As Date
        Dim Temp1 As DateTime
        ' An empty DateTo is left as it is, which later turns off the double-booking check.
        ' Otherwise it is moved back one day, so 15 March becomes 14 March as a short date string.
        If DateTo.Length > 0 Then
            Temp = DateTime.Parse(DateTo)
            Temp1 = Temp.AddDays(-1)
            DateTo = Temp1.ToShortDateString
        End If
        'set up DorleVo
        ReDim VehicleSelected(-1)
        'For retrieving data from DorleVo to other Forms
        With dms
            ' The record is created only when missing, so fields are overwritten rather than a
            ' second record made.
            If .RecordExists("confirm") = False Then .CreateRecordOnly("confirm")

            ' Fields 1 to 4 are pickup date, pickup time, return date (already shifted) and return
            ' time; field 6 is the ID. Field 5 is not set here.
            .dataDate("confirm", 1) = DateFrom
            .dataTime("confirm", 2) = TimeFrom
            .dataDate("confirm", 3) = DateTo
            .dataTime("confirm", 4) = TimeTo
            .data("confirm", 6) = ID 'LoanCarId
        End With
        _maxDate = DateTo
        _vrm = VRM
        _vehicle = VehicleModel
    End Sub

    Private Sub frmLoanCarConfirm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WriteDiagnostics("frmLoanCarConfirm_Load...")
        LoadUp()
    End Sub

    Private Sub dmsBtnCancel_Click(sender As Object, e As EventArgs) Handles dmsBtnCancel.Click
        'Return a blank array of vehicles
        Cancellation()
    End Sub

    Private Sub dmsBtnConfirm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dmsBtnConfirm.Click
        Confirmation()
    End Sub

#Region "Procedures"
    Private Sub LoadUp()
        Try
            dms.RefreshControls()
            'Set vehicle details
            Me.lblVrm.Text = _vrm
            Me.lblVehicle.Text = _vehicle

            pnlMake.BackColor = Color.White
            pnlVrm.BackColor = pnlMake.BackColor
        Catch ex As Exception
            WriteDiagnostics("Error loading form: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears VehicleSelected again, so the array is empty even after an earlier confirmation
    ''' attempt that filled it.
    ''' </summary>
    Private Sub Cancellation()
        WriteDiagnostics("Cancelling and closing...")

        'Return a blank array of vehicles
        ReDim VehicleSelected(-1)

        Me.Close()
    End Sub

    Private Sub Confirmation()
        Dim EmptyFields As String

        'Verify that all fields have been populated
        EmptyFields = ValidateFields()

        ' A non-empty list shows a message and leaves the form open for editing.
        If EmptyFields.Length > 0 Then
            'Something Has Been Missed
            clsDmsData.DmsMsgbox("The following field(s) are mandatory and must contain a value: " & _
                             Environment.NewLine & Environment.NewLine & _
                             EmptyFields, vbInformation, "Mandatory Fields")
        Else
            'Check dates, Check return isn't earlier than pickup
            If CheckDates() Then
                'Return info
                Try
                    ' There are eight slots. If filling them throws, the later slots stay Nothing
                    ' but the form still closes.
                    ReDim VehicleSelected(7)

                    VehicleSelected(0) = dms.data("confirm", 6)
                    VehicleSelected(1) = lblVrm.Text
                    VehicleSelected(2) = lblVehicle.Text
                    VehicleSelected(3) = dms.dataDate("confirm", 1)
                    VehicleSelected(4) = dms.dataTime("confirm", 2)
                    VehicleSelected(5) = dms.dataDate("confirm", 3)
                    VehicleSelected(6) = dms.dataTime("confirm", 4)
                    VehicleSelected(7) = dms.data("confirm", 5)
                Catch ex As Exception
                    WriteDiagnostics("Error confirming: " & ex.Message)
                End Try

                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A later return date passes whatever the times are. The same date needs a return time at or
    ''' after the pickup time, so 10:00 to 10:00 passes. A parse failure is only logged and returns
    ''' False, so the form stays open with no message.
    ''' </summary>
    Private Function CheckDates() As Boolean
        'Verify that return dates / times are after the pickup
        Dim dFrom, dTo As Date
        Dim res As Boolean = False

        WriteDiagnostics("Checking dates...")

        Try
            dFrom = Date.Parse(dms.dataDate("confirm", 1))
            dTo = Date.Parse(dms.dataDate("confirm", 3))

            ' Check that end date is after the start date
            If dTo.Subtract(dFrom).TotalDays > 0 OrElse (dTo = dFrom AndAlso Date.Parse(dms.dataTime("confirm", 4)).TimeOfDay >= Date.Parse(dms.dataTime("confirm", 2)).TimeOfDay) Then
                If _maxDate.Length > 0 Then
                    ' With _maxDate at 14 March, a return on 15 March gives -1 days and asks about
                    ' a double booking. A return on 14 March gives 0 and passes silently.
                    If Date.Parse(_maxDate).Subtract(dTo).TotalDays < 0 Then
                        If clsDmsData.DmsMsgbox("The loan car time period may produce a double booking, do you wish to continue?", vbQuestion + vbYesNo, "Double-Booking") = vbYes Then
                            res = True
                        End If
                    Else
                        res = True
                    End If
                Else
                    res = True
                End If
            Else
                clsDmsData.DmsMsgbox("The end date of the loan period must occur after the start date!", vbExclamation, "Date Error")
            End If

        Catch ex As Exception
            WriteDiagnostics("Error checking dates: " & ex.Message)
        End Try

        Return res
    End Function

    ''' <summary>
    ''' Checks raw fields 1 to 4 and joins the missing labels with ", ", for example "Time From,
    ''' Date To". An empty result means all four are filled; field 5 is not checked.
    ''' </summary>
    Private Function ValidateFields() As String
        'Verify that all fields have been populated bar notes

        WriteDiagnostics("Validating fields...")

        Dim Missing As String = String.Empty

        Try
            'Date from
            If dms.data("confirm", 1) = String.Empty Then
                Missing = "Date From"
            End If

            'Time from
            If dms.data("confirm", 2) = String.Empty Then
                If Missing.Length > 0 Then Missing = Missing & ", "
                Missing = Missing & "Time From"
            End If

            'Date to
            If dms.data("confirm", 3) = String.Empty Then
                If Missing.Length > 0 Then Missing = Missing & ", "
                Missing = Missing & "Date To"
            End If

            'Time to
            If dms.data("confirm", 4) = String.Empty Then
                If Missing.Length > 0 Then Missing = Missing & ", "
                Missing = Missing & "Time To"
            End If

        Catch ex As Exception
            WriteDiagnostics("Error validating fields: " & ex.Message)
        End Try

        Return Missing
    End Function
#End Region
End Class
