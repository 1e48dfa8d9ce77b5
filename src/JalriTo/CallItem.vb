' Holds one follow-up call: customer contact details and vehicle facts copied once from a
' MimetoItem, plus outcome fields that start empty. The customer name, telephone, mobile, address
' and mileage are read-only properties, changed only through the Modify methods. Notes, status,
' booking reference, reschedule date and the rejected, no-answer and wrong-number flags have plain
' setters. None of these setters updates the others, so the caller alone keeps status and the
' Boolean flags in step.
Option Explicit On
Option Strict On
Imports DorleVo

''' <summary>
''' One customer and vehicle on the follow-up call list, built from an MimetoItem. The outcome and
''' notes are set later through the writable properties.
''' </summary>
Public Class CallItem

#Region "Enums"      '**********************************************************************************************************************
    Public Enum CallStatuses
        AwaitingCall = 0
        AppointmentBooked = 1
        Rescheduled = 2
        Rejected = 3
        CallMadeNoAction = 4
        CallComplete = 5
        NoAnswer = 6
        WrongNumber = 7
    End Enum
#End Region

#Region "Private Data Fields"    '**********************************************************************************************
    Private _customerID As String = String.Empty
    Private _customerName As String = String.Empty
    Private _customerAddr As String = String.Empty
    Private _customerTel As String = String.Empty
    Private _customerMob As String = String.Empty
    Private _vehicleModel As String = String.Empty
    Private _vehicleMileage As String = String.Empty
    Private _vrm As String = String.Empty
    Private _callNotes As String = String.Empty
    Private _rejectNotes As String = String.Empty
    Private _rejectReason As String = String.Empty
    ''' <summary>
    ''' Every new item starts as AwaitingCall until a caller sets status.
    ''' </summary>
    Private _status As CallStatuses = CallStatuses.AwaitingCall
    Private _type As String = String.Empty
    Private _bookRef As String = String.Empty
    Private _reschedDate As String = String.Empty
    Private _rejected As Boolean = False
    Private _mmCode As String = String.Empty
    Private _vehCode As String = String.Empty
    Private _mimetoID As String = String.Empty
    Private _emailAdd As String = String.Empty
    Private _vehicleId As String = String.Empty
    Private _noAnswer As Boolean = False
    Private _wrongNumber As Boolean = False
#End Region
    
#Region "Diagnostics"   '****************************************************************************************************************
    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub
#End Region

#Region "Constructor"    '***************************************************************************************************************
    Public Sub New(ByVal StrmItem As MimetoItem)
        ' Fields are copied in order inside one Try, so if reading the source fails partway, the
        ' earlier fields keep their values and the rest stay String.Empty.
        Try
            _customerID = StrmItem.customerNumber
            ' Joins first name and surname with a space; when both are blank, the name is a single
            ' space.
            _customerName = StrmItem.customerFirstName & " " & StrmItem.customerSurname
            _customerTel = StrmItem.customerHomeTelephoneNumber
            _customerMob = StrmItem.customerMobileNumber
            ' The four address lines are joined with Chr(253) between them, giving three
            ' separators even when lines are blank; ModifyCustomerAddress replaces the whole
            ' joined string.
            _customerAddr = StrmItem.customerAddressLine(1) & Chr(253) & StrmItem.customerAddressLine(2) & Chr(253) & StrmItem.customerAddressLine(3) & Chr(253) & StrmItem.customerAddressLine(4)
            ' Make and model are joined with a space, like the name, while the model code is kept
            ' separately in _vehCode.
            _vehicleModel = StrmItem.vehicleMake & " " & StrmItem.vehicleModel
            _vrm = StrmItem.vehicleRegistrationMark
            ' CStr turns the mileage into text, so vehicleMileage and ModifyVehicleMileage deal
            ' only in strings.
            _vehicleMileage = CStr(StrmItem.vehicleMileage)
            _type = StrmItem.followUpType
            _vehCode = StrmItem.vehicleModelCode
            ' The source's vehicleID is what MimetoId returns later.
            _mimetoID = StrmItem.vehicleID
            _emailAdd = StrmItem.customerEmailAddress

        Catch ex As Exception
            WriteDiagnostics("JalriTo.DmsMimeto.New - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "Properties"    '*******************************************************************************************************************
    ''' <summary>
    ''' Independent of status: setting this flag leaves status unchanged, and setting status to
    ''' WrongNumber leaves this flag unchanged.
    ''' </summary>
    Public Property WrongNumber() As Boolean
        Get
            Return _wrongNumber
        End Get
        Set(ByVal value As Boolean)
            _wrongNumber = value
        End Set
    End Property

    Public Property NoAnswer() As Boolean
        Get
            Return _noAnswer
        End Get
        Set(ByVal value As Boolean)
            _noAnswer = value
        End Set
    End Property


    Public ReadOnly Property MimetoId() As String
        Get
            Return _mimetoID
        End Get
    End Property

    Public ReadOnly Property VehicleMakeModelCode() As String
        Get
            Return _vehCode
        End Get
    End Property

    Public Property RejectedReason() As String
        Get
            Return _rejectReason
        End Get
        Set(ByVal Value As String)
            _rejectReason = Value
        End Set
    End Property

    ''' <summary>
    ''' Like NoAnswer and WrongNumber, this flag is separate from the Rejected status;
    ''' RejectedReason and reNotes are further free text with no link to it.
    ''' </summary>
    Public Property Rejected() As Boolean
        Get
            Return _rejected
        End Get
        Set(ByVal Value As Boolean)
            _rejected = Value
        End Set
    End Property

    Public Property RescheduleDate() As String
        Get
            Return _reschedDate
        End Get
        Set(ByVal Value As String)
            _reschedDate = Value
        End Set
    End Property

    Public Property BookingRef() As String
        Get
            Return _bookRef
        End Get
        Set(ByVal Value As String)
            _bookRef = Value
        End Set
    End Property

    Public ReadOnly Property followUpType() As String
        Get
            Return _type
        End Get
    End Property

    ''' <summary>
    ''' Converts the status passed in, not this item's own status, so callers pass status to
    ''' describe the item. CallMadeNoAction and CallComplete both fall to Case Else, so
    ''' statusString(CallStatuses.CallMadeNoAction) gives "Call Complete", as does any number
    ''' outside the enum.
    ''' </summary>
    Public ReadOnly Property statusString(ByVal Sts As CallStatuses) As String
        Get
            Try
                Select Case Sts
                    Case CallStatuses.AwaitingCall
                        Return "Awaiting Call"
                    Case CallStatuses.AppointmentBooked
                        Return "Appointment Booked"
                    Case CallStatuses.Rejected
                        Return "Customer Rejected"
                    Case CallStatuses.Rescheduled
                        Return "Call Rescheduled"
                    Case CallStatuses.WrongNumber
                        Return "Wrong Number - Moved Next Method"
                    Case CallStatuses.NoAnswer
                        Return "No Answer - Remaining on List"
                    Case Else
                        Return "Call Complete"
                End Select
            Catch ex As Exception
                WriteDiagnostics("JalriTo.DmsMimeto.statusString - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Copied from the MimetoItem's customerNumber and read-only; CallCollection uses it as the
    ''' key, so it can't change once the item is added.
    ''' </summary>
    Public ReadOnly Property customerID() As String
        Get
            Return _customerID
        End Get
    End Property

    Public ReadOnly Property customerName() As String
        Get
            Return _customerName
        End Get
    End Property

    ''' <summary>
    ''' The Modify methods replace the stored value outright, with no checks.
    ''' </summary>
    Public Sub ModifyCustomerName(ByVal Value As String)
        _customerName = Value
    End Sub
    Public ReadOnly Property customerTelephoneNumber() As String
        Get
            Return _customerTel
        End Get
    End Property

    Public Sub ModifyCustomerTelNumber(ByVal Value As String)
        _customerTel = Value
    End Sub
    Public ReadOnly Property customerMobileNumber() As String
        Get
            Return _customerMob
        End Get
    End Property
    ''' <summary>
    ''' Copied from the source's customerEmailAddress, and no method changes it afterwards.
    ''' </summary>
    Public ReadOnly Property emailAddress() As String
        Get
            Return _emailAdd
        End Get
    End Property

    Public Sub ModifyCustomerMobileNumber(ByVal Value As String)
        _customerMob = Value
    End Sub

    Public ReadOnly Property customerAddress() As String
        Get
            Return _customerAddr
        End Get
    End Property

    Public Sub ModifyCustomerAddress(ByVal Value As String)
        _customerAddr = Value
    End Sub

    Public ReadOnly Property vehicleVrm() As String
        Get
            Return _vrm
        End Get
    End Property

    Public ReadOnly Property vehicleMakeModel() As String
        Get
            Return _vehicleModel
        End Get
    End Property

    Public ReadOnly Property vehicleMileage() As String
        Get
            Return _vehicleMileage
        End Get
    End Property

    Public Sub ModifyVehicleMileage(ByVal Value As String)
        _vehicleMileage = Value
    End Sub

    Public Property callNotes() As String
        Get
            Return _callNotes
        End Get
        Set(ByVal Value As String)
            _callNotes = Value
        End Set
    End Property

    Public Property reNotes() As String
        Get
            Return _rejectNotes
        End Get
        Set(ByVal Value As String)
            _rejectNotes = Value
        End Set
    End Property

    Public Property status() As CallStatuses
        Get
            Return _status
        End Get
        Set(ByVal Value As CallStatuses)
            _status = Value
        End Set
    End Property

#End Region

End Class
