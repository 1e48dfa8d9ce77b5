Imports DMSOneFramework
Imports DMSOneFramework.SCDCore
Imports DMSOneFramework.SCDEvents
Imports DMSOneFramework.SCDEvents.EventHandlers
Imports DMSOneFramework.SCDEvents.DataEventArgs
Imports DMSOneFramework.SCDEvents.EventSupport
Imports DMSOneFramework.SystemEnums
Imports DMSOneFramework.SCDControls
Imports Navigator.Common.Interfaces
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports DmsManufacturerInterfaces
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraLayout
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DmsObjects.Objects
Imports DmsObjects.Common
Imports DmsObjects.Common.Enumerations
Imports DmsObjects
Imports System.Drawing
Imports DorleVo
Imports System.Web

''' <summary>
''' Class to implement custom method of customer communication behaviour
''' </summary>
''' <remarks></remarks>
Public Class MimetoMethodCodes

    ''' <summary>
    ''' These are parallel arrays indexed by step number minus one. For example, Codes {"E","T"}
    ''' with Leads {"7","14"} gives step 1 Email after 7 days and step 2 Telephone Call after 14
    ''' days.
    ''' </summary>
    Private _codes() As String
    Private _leads() As Integer
    Private _descs() As String

    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub

    ''' <summary>
    ''' Codes and Leads pair up by index, one entry per step. Leads are parsed from text into
    ''' whole days.
    ''' </summary>
    Public Sub New(ByVal Codes() As String, ByVal Leads() As String)
        Try
            Dim code As String = String.Empty

            If Codes Is Nothing Or Leads Is Nothing Then Throw New Exception("Invalid codes/leads assigned to data item")

            ' This requires at least one code and exactly as many lead values as codes.
            If Codes.Length > 0 And Codes.Length = Leads.Length Then
                ReDim _codes(Codes.Length - 1)
                ReDim _leads(Leads.Length - 1)
                ReDim _descs(Codes.Length - 1)

                Try
                    For ndx As Integer = 0 To Codes.Length - 1
                        code = Codes(ndx)
                        _codes(ndx) = code

                        ' Matching ignores case, but _codes keeps each code exactly as passed.
                        ' Unrecognised codes still count as steps and are described as
                        ' Unknown.
                        Select Case code.ToUpper
                            Case "E"
                                _descs(ndx) = "Email"
                            Case "L"
                                _descs(ndx) = "Letter"
                            Case "S"
                                _descs(ndx) = "Text Messages"
                            Case "T"
                                _descs(ndx) = "Telephone Call"
                            Case "A"
                                _descs(ndx) = "Agency Process"
                            Case Else
                                _descs(ndx) = "Unknown"

                        End Select

                        ' Leads arrive as text and must parse as whole numbers within Integer
                        ' range. An empty or non-numeric value throws.
                        _leads(ndx) = Integer.Parse(Leads(ndx))
                    Next

                Catch
                    Throw

                End Try
            Else
                Throw New Exception("Invalid codes/leads assigned to data item")

            End If

        Catch ex As Exception
            ' Every failure in the constructor ends here, so construction never raises. That
            ' includes the two validation throws, a null code and a lead value that
            ' Integer.Parse rejects. If validation fails, the arrays stay Nothing. If a parse
            ' fails partway, entries after the failing index keep their default values.
            WriteDiagnostics("JalriTo.mimeto.New - Error: " & ex.Message)

        End Try
    End Sub

    Public ReadOnly Property numberOfSteps As Integer
        Get
            Try
                ' If construction failed and _codes is Nothing, the access throws and 0 is
                ' returned.
                Return _codes.Length

            Catch
                Return 0

            End Try
        End Get
    End Property

    ''' <summary>
    ''' Customer communication step code specifying what will happen at each step - this is an alpha character uppercased
    ''' </summary>
    ''' <param name="StepNumber"></param>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Default Public ReadOnly Property code(ByVal StepNumber As Integer) As String
        Get
            Try
                ' Step numbers start at 1, so step 1 reads index 0. Step 0 passes this check,
                ' but index -1 throws and the inner Catch returns an empty string.
                If StepNumber <= _codes.Length And StepNumber >= 0 Then
                    Try
                        Return _codes(StepNumber - 1).ToString

                    Catch
                        Return String.Empty

                    End Try
                Else
                    Return String.Empty

                End If

            Catch ex As Exception
                ' This is reached when _codes is Nothing, and the getter then returns Nothing
                ' rather than an empty string.
                WriteDiagnostics("JalriTo.mimeto.code - Error: " & ex.Message)

            End Try
        End Get
    End Property

    ''' <summary>
    ''' Generated description of next step to being carried out
    ''' </summary>
    ''' <param name="StepNumber">Step code for which a description will be provided</param>
    ''' <value></value>
    ''' <returns>Textual representation of StepNumber</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property description(ByVal StepNumber As Integer) As String
        Get
            Try
                If StepNumber <= _descs.Length And StepNumber >= 0 Then
                    Try
                        Return _descs(StepNumber - 1).ToString

                    Catch
                        Return String.Empty

                    End Try
                Else
                    Return String.Empty

                End If

            Catch ex As Exception
                ' This is reached when _descs is Nothing, and the getter then returns Nothing
                ' rather than an empty string.
                WriteDiagnostics("JalriTo.mimeto.description - Error: " & ex.Message)

            End Try
        End Get
    End Property

    ''' <summary>
    ''' Number of days to elapse after last successful action before carrying out method given in this step
    ''' </summary>
    ''' <param name="StepNumber">Step for which Lead Time is required</param>
    ''' <value></value>
    ''' <returns>Number of days</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property leadTimeDays(ByVal StepNumber As Integer) As Integer
        Get
            Try
                If StepNumber <= _leads.Length And StepNumber >= 0 Then
                    Try
                        Return _leads(StepNumber - 1)

                    Catch
                        Return String.Empty

                    End Try
                Else
                    Return 0

                End If

            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.leadTimeDays - Error: " & ex.Message)
                ' This covers _leads being Nothing after a failed construction.
                Return 0

            End Try
        End Get
    End Property
End Class

''' <summary>
''' This holds the outcome of one telephone step. Every property is a plain store with no
''' validation.
''' </summary>
Public Class TelephoneCallData

#Region "Class and Object Variable Declarations"

#Region "Public Enums"

    ''' <summary>
    ''' Class of values possible for the update of customer communications where telephone contact has been successfully made
    ''' </summary>
    ''' <remarks></remarks>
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

#Region "Private class variables"

    Private _wrongNumber As Boolean = False
    Private _noAnswer As Boolean = False
    Private _rejectReason As String = String.Empty
    Private _rejected As Boolean = False
    Private _reschedDate As String = String.Empty
    Private _bookRef As String = String.Empty
    Private _callNotes As String = String.Empty
    ''' <summary>
    ''' Status and the Boolean flags are stored independently, and nothing in this class keeps
    ''' them consistent.
    ''' </summary>
    Private _status As CallStatuses = CallStatuses.AwaitingCall

#End Region

#End Region

    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub

    ''' <summary>
    ''' Generated text for the current status of the telephone result
    ''' </summary>
    ''' <param name="Sts">Telephone call status</param>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Default Public ReadOnly Property StatusString(ByVal Sts As TelephoneCallData.CallStatuses) As String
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

                    ' This branch also covers CallMadeNoAction, CallComplete and any integer
                    ' cast to CallStatuses outside the declared values, all shown as Call
                    ' Complete.
                    Case Else
                        Return "Call Complete"

                End Select

            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.StatusString - Error: " & ex.Message)

            End Try
        End Get
    End Property

    Public Property CallNotes As String
        Get
            Return _callNotes
        End Get
        Set(value As String)
            _callNotes = value
        End Set
    End Property

    ''' <summary>
    ''' Enumerated type value the method status can be
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Status As CallStatuses
        Get
            Return _status
        End Get
        Set(value As CallStatuses)
            _status = value
        End Set
    End Property

    ''' <summary>
    ''' Indicates the customer telephone number was proven wrong
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property WrongNumber As Boolean
        Get
            Return _wrongNumber
        End Get
        Set(value As Boolean)
            _wrongNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Indicates no answer recieved from customer and a no connection therefore took place
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property NoAnswer As Boolean
        Get
            Return _noAnswer
        End Get
        Set(value As Boolean)
            _noAnswer = value
        End Set
    End Property

    ''' <summary>
    ''' Any reason expressed by the customer for no doing something
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property RejectedReason As String
        Get
            Return _rejectReason
        End Get
        Set(value As String)
            _rejectReason = value
        End Set
    End Property

    ''' <summary>
    ''' Set true is a service is being declined
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property Rejected As Boolean
        Get
            Return _rejected
        End Get
        Set(value As Boolean)
            _rejected = value
        End Set
    End Property

    ''' <summary>
    ''' If call is rescheduled then this will indicate the revised date
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property RescheduleDate As String
        Get
            Return _reschedDate
        End Get
        Set(value As String)
            ' The date is held as free text, and no format is checked.
            _reschedDate = value
        End Set
    End Property

    ''' <summary>
    ''' Reference number if a booking enquiry is being created
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property BookingRef As String
        Get
            Return _bookRef
        End Get
        Set(value As String)
            _bookRef = value
        End Set
    End Property
End Class

''' <summary>
''' This holds one transactional group's details. When built with a parent action list, it
''' checks the job description against the JangoMail service.
''' </summary>
Public Class JangoMailTransactionGroup

    Private _groupId As String = String.Empty
    Private _jobDesc As String = String.Empty
    Private _linkedToJob As String = String.Empty
    Private _templateNumber As String = String.Empty
    Private _actionList As ActionList
    Private _isOnline As Boolean = False
    Private _defaultGroupId As String = String.Empty

    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub

    ''' <summary>
    ''' This is filled only when the job description lookup throws or gives a reply other than
    ''' three lines, and the default group lookup then succeeds. Otherwise it is empty.
    ''' </summary>
    Public ReadOnly Property DefaultTransactionalGroupId As String
        Get
            Return _defaultGroupId
        End Get
    End Property

    ''' <summary>
    ''' This is True only when the job description lookup returned three lines with SUCCESS on
    ''' the second.
    ''' </summary>
    Public ReadOnly Property IsOnline As Boolean
        Get
            Return _isOnline
        End Get
    End Property

    Public Property ParentActionList As ActionList
        Get
            Return _actionList
        End Get
        Set(value As ActionList)
            _actionList = value
        End Set
    End Property


    Public Sub New(ByVal GroupId As String, ByVal JobDescription As String, ByVal LinkToWorkshopJob As String, ByVal TemplateNo As String, ByVal ParentActionList As ActionList)
        Try
            _groupId = GroupId
            _jobDesc = JobDescription
            _linkedToJob = LinkToWorkshopJob
            _templateNumber = TemplateNo
            _actionList = ParentActionList

            ' Each construction with a parent action list makes one or two calls to the
            ' JangoMail web service, using the user name and password held on that list.
            Dim wsJMail As New jangomail_api.JangoMail, respItms() As String
            ' Without a parent action list no lookup happens, so IsOnline stays False and
            ' DefaultTransactionalGroupId stays empty.
            If Not (IsNothing(_actionList)) Then
                Dim usr As String = _actionList.JangomailUserName, pwd As String = _actionList.JangomailPassword

                Try
                    ' Now check and get transactional group id if not already available
                    respItms = wsJMail.GetTransactionalGroupID(usr, pwd, _jobDesc).Split(vbLf)
                    If respItms.Length = 3 Then
                        _isOnline = (respItms(1).ToUpper.Equals("SUCCESS"))
                    Else
                        ' This fallback runs when the job lookup does not return three lines.
                        ' Only DefaultTransactionalGroupId can be filled, from the third line,
                        ' and IsOnline stays False.
                        respItms = wsJMail.GetTransactionalGroupID(usr, pwd, "Default Transactional Group").Split(vbLf)
                        If respItms.Length = 3 Then If respItms(1).ToUpper.Equals("SUCCESS") Then _defaultGroupId = respItms(2)
                    End If
                    wsJMail.Dispose()
                    wsJMail = Nothing

                Catch ex As Exception
                    ' Check for a default transactional group if so then use that
                    respItms = wsJMail.GetTransactionalGroupID(usr, pwd, "Default Transactional Group").Split(vbLf)
                    If respItms.Length = 3 Then If respItms(1).ToUpper.Equals("SUCCESS") Then _defaultGroupId = respItms(2)
                    WriteDiagnostics("JalriTo.mimeto.New - Error: " & ex.Message)

                Finally
                    If wsJMail IsNot Nothing Then wsJMail.Dispose()

                End Try

            Else
                wsJMail.Dispose()

            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Integration platform HTML template number as stored on JangoMail platform
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property HtmlTemplateNumber As String
        Get
            Return _templateNumber
        End Get
    End Property

    ''' <summary>
    ''' Integration platform transactional GroupId (a generated GUID)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property ID As String
        Get
            Return _groupId
        End Get
    End Property

    ''' <summary>
    ''' Description associating a real-life workshop job to the integration platform - this is usually the workshop job number
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property JobDescription As String
        Get
            Return _jobDesc
        End Get
    End Property

    ''' <summary>
    ''' Workshop job type the above transactional group is linked to - this is usually a 1 character alpha making uniquely up to 2 characters
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property LinkedToWorkshopJobType As String
        Get
            Return _linkedToJob
        End Get
    End Property

End Class
