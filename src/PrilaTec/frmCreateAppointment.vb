' Builds a working "Jobcard" record in the shared dms store through one of three constructors
' before the appointment form is used. The blank constructor seeds default times, branch and
' staff. The second takes a supplied jobcard for a vehicle, optionally from a quote. The third
' copies header fields, and optionally one job line, from an existing card. The second and third
' then pass a Customer to SetCustomerId.
Imports DevExpress.XtraEditors
Imports Extensions
Imports JalriTo
Imports MinoZa
Imports PrideRel

Partial Public Class frmCreateAppointment
    Inherits TalvoTia.frmDmsBase

    Private _RebookJob As Boolean = False
    Private _BranchNo As String = dmsuser.BranchNo
    Private _SalesAppointment As Boolean = False
    ''' <summary>
    ''' Per-staff temporary document ID, e.g. staff number 42 gives "Temp_42".
    ''' </summary>
    Private _DocID As String = "Temp_" & dmsuser.StaffNo
    Private ReadOnly _motCheckService As New MinoZa.MotCheck
    Private _loanCarDateTime As String() = {}
    Private _WSQuot As Boolean = False
    Private _locanCar As String() = {}
    Private ReadOnly _pendingVhcAuthLines As List(Of VhcOutstandingLine) = New List(Of VhcOutstandingLine)

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        dms.NoEvents = False
        ' The record is created before any field is written; fields 17 and 19 then get 09:00 and
        ' 17:00.
        dms.createrecord("Jobcard", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.None)
        dms.set_dataTime("Jobcard", 17, 0, 0, "09:00")
        dms.set_dataTime("Jobcard", 19, 0, 0, "17:00")
        dms.set_data("Jobcard", 4, 0, 0, dmsuser.BranchNo)
        dms.set_data("Jobcard", 37, 0, 0, dmsuser.StaffNo)

    End Sub

    Dim loadAgain As Boolean = False

    Public Sub New(jobcardRecord As DynamicArray, vehicleId As String, isFromQuote As Boolean)
        InitializeComponent()

        dms.NoEvents = False
        _WSQuot = isFromQuote
        dms.CreateRecordOnly("Jobcard")
        ' The supplied record replaces the empty one, so no default times, branch or staff are set
        ' on this path.
        dms.set_record("Jobcard", jobcardRecord)
        ' Create a new instance of Customer and assign the value
        Dim customerInfo As New Customer() With {.CustomerId = vehicleId}

        SetCustomerId(customerInfo)

    End Sub

    Public Sub New(ExistingJobCard As DynamicArray, RequestNo As Integer, JobLine As Integer)
        InitializeComponent()

        dms.NoEvents = False
        dms.CreateRecordOnly("ExistingJobCard")
        dms.set_record("ExistingJobCard", ExistingJobCard)
        dms.createrecord("Jobcard", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.None)
        dms.set_dataTime("Jobcard", 17, 0, 0, "09:00")
        dms.set_dataTime("Jobcard", 19, 0, 0, "17:00")
        dms.set_data("Jobcard", 4, 0, 0, dmsuser.BranchNo)
        dms.set_data("Jobcard", 37, 0, 0, dmsuser.StaffNo)
        dms.set_data("Jobcard", 1, 0, 0, dms.get_data("ExistingJobCard", 1, 0, 0))
        dms.set_data("Jobcard", 3, 0, 0, dms.get_data("ExistingJobCard", 3, 0, 0))
        ' Call and set the customer
        Dim customerRecord As New Customer()
        ' Reads back field 1 just copied from ExistingJobCard, so it must follow that copy.
        customerRecord.CustomerId = dms.get_data("Jobcard", 1, 0, 0)

        ' Both values must be non-zero before fields 5 to 12 and 27 are copied from that request
        ' and job line.
        If RequestNo <> 0 And JobLine <> 0 Then
            For iLoop As Integer = 5 To 12
                dms.set_data("Jobcard", iLoop, 0, 0, dms.get_data("ExistingJobCard", iLoop, RequestNo, JobLine))
            Next
            dms.set_data("Jobcard", 27, 0, 0, dms.get_data("ExistingJobCard", 27, RequestNo, JobLine))
        End If
        ' Field 47 of the existing card goes into field 45 of the new one.
        dms.set_data("Jobcard", 45, 0, 0, dms.get_data("ExistingJobCard", 47, 0, 0))
        SetCustomerId(customerRecord)
        ' Rebooking depends only on RequestNo, so RequestNo 3 with JobLine 0 is flagged as a
        ' rebook yet copies no job-line fields.
        If RequestNo <> 0 Then
            _RebookJob = True
        End If
    End Sub


    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

End Class
