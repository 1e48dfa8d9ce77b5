' Adds VHC authorisation, VHC refresh and partial-invoice handlers to the workshop job form. It
' also defines LoanCarRelease, which fetches and saves loan car release details through the server
' program WIN.LOANCARS.RELEASE. Both parts exchange data with the server through named records
' held in a clsDmsData object: they fill numbered fields of an argument record and store the reply
' in a result record. LoanCarRelease builds its GET arguments before its first fetch and parses
' the reply into an attribute array. It later sends the edited values back as a SET request
' through the same records.
Imports DorleVo
Imports PrideRel
Imports System.Drawing.Drawing2D
Imports DevExpress.Utils.Menu
Imports DevExpress.Data
Imports DevExpress.XtraScheduler.Native
Imports GalnoTra

Partial Public Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase

    Private Async Sub btnAuthoVhc_Click(sender As Object, e As EventArgs) Handles btnAuthoVhc.Click
        ' The checkbox state is written into field 60 of the VHC record as "1" or "0" before
        ' saving, so the save that follows carries it.
        dms.set_data("vhc", 60, 0, 0, If(chkKlarnaAllow.Checked, "1", "0"))
        Dim saveResult = Await SaveVhcRecord()
        ' Authorisation is attempted only after a successful save; a failed save ends the handler
        ' without contacting the authorisation program.
        If saveResult.Success = True Then
            dms.CreateRecordOnly("authVHC")
            dms.set_data("authVHC", 1, 0, 0, _jobNo)
            ' Field 9 of the VHC record is multi-valued, and the value at position
            ' _selectedVhcItem is the one sent for the chosen item; the same index is also passed
            ' as field 6.
            dms.set_data("authVHC", 2, 0, 0, dms.get_data("vhc", 9, _selectedVhcItem, 0))
            dms.set_data("authVHC", 3, 0, 0, "0")
            dms.set_data("authVHC", 4, 0, 0, dmsuser.StaffNo) 'staff no so it checks if user has prav
            dms.set_data("authVHC", 5, 0, 0, dmsuser.BranchNo)
            dms.set_data("authVHC", 6, 0, 0, _selectedVhcItem)
            dms.set_record("authVHCRes", Await dms.CallProgAsync("WIN.WORKS.AUTHO.VHC", dms.get_record("authVHC")))
            ' A reply with "1" in field 1 means success; any other value is treated as failure,
            ' and field 2 is shown as the reason.
            If dms.get_data("authVHCRes", 1, 0, 0) = "1" Then
                clsDmsData.DmsMsgbox("Authorised successfully. " & AuthoriseOutcome(), vbInformation, "Success")
            Else
                clsDmsData.DmsMsgbox("Authorisation failed " & dms.get_data("authVHCRes", 2, 0, 0), vbExclamation, "Error")
                ' Leaving here skips PopulateVhcTable, so the table is redrawn only after a
                ' successful authorisation.
                Exit Sub
            End If
            PopulateVhcTable()
        End If
    End Sub
    Private Async Sub btnRefreshVhc_Click(sender As Object, e As EventArgs) Handles btnRefreshVhc.Click
        Await ReadVhcRecord()
    End Sub
    Private Async Sub btnCreatePartialInvoice_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCreatePartialInvoice.ItemClick
        ' The job is updated before the dialog opens so the partial invoice form works from the
        ' current job data; the dialog is modal and is disposed once it closes.
        UpdateJob()
        Dim part As New frmCreatePartialInvoice(_jobNo)
        part.ShowDialog()
        part.Dispose()
    End Sub
End Class
''' <summary>
''' Holds one loan car's release details for a job, keeping editable copies of notes, date, time and
''' mileage that UpdateServer sends back to the server.
''' </summary>
Public Class LoanCarRelease
#Region "*  *  *  P R I V A T E   V A R I A B L E S  *  *  *"

    ''' <summary>
    ''' Holds the attributes of the GET reply, split on the attribute mark. It is empty until
    ''' GetData runs, so the length checks below return their empty or false cases.
    ''' </summary>
    Private _raw As String() = New String() {}
    Private _id As String = String.Empty
    Private _jn As String = String.Empty
    ''' <summary>
    ''' One-based position of the job number within the values of attribute 16, or 0 when no value
    ''' matches.
    ''' </summary>
    Private _jPos As Int32 = 0
    Private _dms As clsDmsData
    Private _releaseNotes As String = String.Empty
    Private _releaseDate As String = String.Empty
    Private _releaseTime As String = String.Empty
    Private _mileage As String = String.Empty
#End Region
#Region "*  *  *  P U B L I C   P R O P E R T I E S  *  *  *"
    ReadOnly Property CarId() As String
        Get
            Return _id
        End Get
    End Property

    Property Notes() As String
        Get
            Return _releaseNotes
        End Get
        Set(ByVal Value As String)
            _releaseNotes = Value
        End Set
    End Property

    Property ReturnDate() As String
        Get
            Return _releaseDate
        End Get
        Set(ByVal Value As String)
            _releaseDate = Value
        End Set
    End Property

    Property ReturnTime() As String
        Get
            Return _releaseTime
        End Get
        Set(ByVal Value As String)
            _releaseTime = Value
        End Set
    End Property

    Property Mileage() As String
        Get
            Return _mileage
        End Get
        Set(ByVal Value As String)
            _mileage = Value
        End Set
    End Property

    Property JobNumber() As String
        Get
            Return _jn
        End Get
        Set(ByVal Value As String)
            _jn = Value
        End Set
    End Property

    ReadOnly Property RecordExists As Boolean
        Get
            ' A reply counts as an existing record only when it has at least 20 attributes.
            Return _raw.Length > 19
        End Get
    End Property

    ReadOnly Property VehicleDescription() As String
        Get
            If _raw.Length > 3 Then
                ' Joins the second and fourth attributes; the length check above ensures index 3
                ' exists.
                Return _raw(1) & " - " & _raw(3)
            Else
                Return String.Empty
            End If
        End Get
    End Property

    Property DataStringVal() As String
        Get
            ' Reads and writes the dataLoanCar record in clsDmsData directly, so it reflects
            ' whatever the last GET or SET call returned rather than _raw.
            Return _dms.get_record("dataLoanCar").StringVal
        End Get
        Set(ByVal Value As String)
            _dms.get_record("dataLoanCar").StringVal = Value
        End Set
    End Property
#End Region
#Region "*   *   C O N S T U C T O R S   *    *"
    Public Sub New(LoanCarID As String, JobNum As String, dms As clsDmsData)
        MyBase.New()
        _id = LoanCarID
        _jn = JobNum
        _dms = dms
        ' SetArgs must run first because GetData sends the argsLoanCar record that SetArgs fills.
        SetArgs()
        GetData()
    End Sub
#End Region
#Region "*   *   P U B L I C   M E T H O D S   *   *"
    Sub UpdateServer()
        With _dms
            ' The argument record is cleared first so that no leftover fields from the GET request
            ' are sent with the SET request.
            .resetrecord("argsLoanCar")
            .set_data("argsLoanCar", 1, 0, 0, _id)
            .set_data("argsLoanCar", 2, 0, 0, _jn)
            .set_data("argsLoanCar", 3, 0, 0, "SET")
            .set_data("argsLoanCar", 4, 0, 0, _releaseDate)
            .set_data("argsLoanCar", 5, 0, 0, _releaseTime)
            .set_data("argsLoanCar", 6, 0, 0, _mileage)
            .set_data("argsLoanCar", 7, 0, 0, _releaseNotes)
            ' The reply replaces dataLoanCar, but _raw still holds the values parsed by GetData.
            .set_record("dataLoanCar", .CallProg("WIN.LOANCARS.RELEASE", .get_record("argsLoanCar")))
        End With
    End Sub

    Sub TerminateClass()
        ' After this, UpdateServer and DataStringVal raise a NullReferenceException because they
        ' dereference _dms.
        _dms = Nothing
    End Sub
#End Region
#Region "*   *   P R O T E C T E D   M E T H O D S   *   *"
    Protected Sub GetData()
        _dms.set_record("dataLoanCar", _dms.CallProg("WIN.LOANCARS.RELEASE", _dms.get_record("argsLoanCar")))
        _raw = _dms.get_record("dataLoanCar").StringVal.Split(clsDmsData.AM)
        ' Attribute 16 is read only when the reply has at least 17 attributes, which keeps
        ' FindJobNumber within bounds.
        If _raw.Length > 16 Then
            FindJobNumber()
        End If
    End Sub

    Protected Sub SetArgs()
        With _dms
            ' Records are created only when missing, so an existing argsLoanCar or dataLoanCar in
            ' the same clsDmsData is reused and only fields 1 to 3 are overwritten.
            If Not .RecordExists("argsLoanCar") Then .CreateRecordOnly("argsLoanCar")
            If Not .RecordExists("dataLoanCar") Then .CreateRecordOnly("dataLoanCar")
            .set_data("argsLoanCar", 1, 0, 0, _id)
            .set_data("argsLoanCar", 2, 0, 0, _jn)
            .set_data("argsLoanCar", 3, 0, 0, "GET")
        End With
    End Sub

    Protected Sub FindJobNumber()
        Dim els As String()
        Dim pos As Int32
        pos = 0
        els = _raw(16).Split(clsDmsData.VM)
        For Each el As String In els
            pos = pos + 1
            ' Every match overwrites _jPos, so with duplicates the last match wins; for values
            ' "A", "B", "C" and job "B", _jPos becomes 2.
            If el.Equals(_jn) Then
                _jPos = pos
            End If
        Next
    End Sub
#End Region
End Class
