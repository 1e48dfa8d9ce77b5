' Partial form class for viewing an appraisal: each constructor prepares named records in the
' shared dms store and fills the "Appraisal" record, either by reading an existing appraisal or by
' asking the server to create one. A scratch record "tmp" carries the arguments, with field 1
' holding a customer id or appraisal number, field 2 the staff number and field 3 (create only)
' the branch number. That record is passed to a WIN.CUSTOMER.APPRAISAL program, and the reply
' becomes the Appraisal record. The private flags hold the state that the form's other members
' work with.
Imports TalvoTia.clsUtils
Imports DorleVo.TextBoxValidation
Imports MinoZa
Imports PrideRel
Imports DevExpress.XtraEditors

Partial Public Class frmViewReadOnlyAppraisal
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component list
        ' throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

    Private _saved As Boolean = False
    Private _isMultiPxAppraisal As Boolean = False
    Private _calculating As Boolean = False
    ''' <summary>
    ''' Set only by the full enquiry constructor, when it has to create a new appraisal instead of
    ''' reading one.
    ''' </summary>
    Private _newAppraisal As Boolean = False
    Private _vehDataPop As Boolean = False
    Private _overallAssPop As Boolean = False
    Private _grphPop As Boolean = False

    Private _enqNo As String = String.Empty
    Public boatname As String = ""
    Public VehicleType As String = "Car"
    Public vtype As String = "0"
    Public IsReadOnly As Boolean = False
    'Attachment Checklist Completion
    Dim _attachmentsLoaded As Boolean = False

    ''' <summary>
    ''' Set only by the constructor that takes JustRead as True.
    ''' </summary>
    Public StraightRead As Boolean = False

    Dim _SalesManagerFlag As Boolean = False

    Public Sub New(ByVal EnquiryNo As String, ByVal Enquiry As DynamicArray)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' This constructor loads no appraisal: it stores the given enquiry, and the Appraisal
        ' record stays as created here.
        dms.CreateRecordOnly("Enquiry")
        dms.Record("Enquiry") = Enquiry
        ' The customer id is field 1 of the enquiry.
        _CustomerId = dms.Data("Enquiry", 1, 0, 0)

        dms.CreateRecordOnly("Appraisal")
        dms.CreateRecordOnly("tmp")
    End Sub

    Public Sub New(ByVal CustomerId As String)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        _CustomerId = CustomerId
        dms.CreateRecordOnly("Appraisal")
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = _CustomerId
        dms.Data("tmp", 2, 0, 0) = dmsUser.StaffNo
        dms.Data("tmp", 3, 0, 0) = dmsUser.BranchNo

        ' The CREATE program gets customer id, staff number and branch number from tmp.
        dms.Record("Appraisal") = dms.CallProg("WIN.CUSTOMER.APPRAISAL.CREATE", dms.Record("tmp"))
    End Sub

    Public Sub New(ByVal CustomerId As String, ByVal appraisalno As String)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Appraisal")
        dms.CreateRecordOnly("tmp")
        ' The READ program takes the appraisal number in field 1 and the staff number in field 2.
        dms.Data("tmp", 1, 0, 0) = appraisalno
        dms.Data("tmp", 2, 0, 0) = dmsUser.StaffNo
        dms.Record("Appraisal") = dms.CallProg("WIN.CUSTOMER.APPRAISAL.READ", dms.Record("tmp"))
    End Sub

    Public Sub New(ByVal appraisalno As Integer)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Appraisal")
        dms.CreateRecordOnly("tmp")
        ' The number is sent as text, so 42 becomes "42".
        dms.Data("tmp", 1, 0, 0) = CStr(appraisalno)
        dms.Data("tmp", 2, 0, 0) = dmsUser.StaffNo
        dms.Record("Appraisal") = dms.CallProg("WIN.CUSTOMER.APPRAISAL.READ", dms.Record("tmp"))
    End Sub

    Public Sub New(ByVal appraisalno As Integer, ByVal JustRead As Boolean)

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Appraisal")
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = CStr(appraisalno)
        dms.Data("tmp", 2, 0, 0) = dmsUser.StaffNo
        dms.Record("Appraisal") = dms.CallProg("WIN.CUSTOMER.APPRAISAL.READ", dms.Record("tmp"))
        ' For a plain read, an Enquiry record is built holding only the appraisal number in field
        ' 65, the field the enquiry-based constructor reads its appraisal number from.
        If JustRead Then
            StraightRead = True
            dms.CreateRecordOnly("Enquiry")
            dms.Data("Enquiry", 65, 0, 0) = appraisalno.ToString()
        End If
    End Sub

    Public Sub New(ByVal Enquiry As DynamicArray, ByVal AppraisalNumber As Integer)
        ' Chaining reads the appraisal first; the supplied enquiry is then stored in its own
        ' Enquiry record.
        Me.New(AppraisalNumber)
        dms.CreateRecordOnly("Enquiry")
        dms.Record("Enquiry") = Enquiry
    End Sub

    Public Sub New(ByVal HpiCheck As DynamicArray, ByVal Salesman As DynamicArray, ByVal Customer As DynamicArray, ByVal EnquiryNo As String,
                   ByVal Enquiry As DynamicArray, Optional ByVal vDat As VehicleIdentity = Nothing, Optional ByVal MultiPX As Boolean = False)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        Visible = False
        InitializeComponent()

        dms.CreateRecordOnly("Enquiry")
        dms.CreateRecordOnly("Customer")
        dms.CreateRecordOnly("Salesman")
        dms.CreateRecordOnly("Hpi")

        dms.Record("Enquiry") = Enquiry
        dms.Record("Customer") = Customer
        dms.Record("Salesman") = Salesman
        dms.Record("Hpi") = HpiCheck

        _CustomerId = dms.Data("Enquiry", 1, 0, 0)
        lblCustName.Text = Customer.Extract(1)
        lblCustTel.Text = Customer.Extract(2)
        lblCustMob.Text = Customer.Extract(3)
        lblCustEmail.Text = Customer.Extract(4)

        dms.CreateRecordOnly("Appraisal")
        dms.CreateRecordOnly("tmp")

        ' A "!" in field 65 is treated the same as an empty field, so the create branch below
        ' runs.
        If dms.Data("Enquiry", 65, 0, 0) = "!" Then dms.Data("Enquiry", 65, 0, 0) = ""

        ' A non-empty appraisal number on the enquiry means an existing appraisal is read;
        ' otherwise a new one is created for this customer.
        If dms.Data("Enquiry", 65, 0, 0) <> "" Then
            dms.Data("tmp", 1, 0, 0) = dms.Data("Enquiry", 65, 0, 0)
            dms.Data("tmp", 2, 0, 0) = dmsUser.StaffNo
            dms.Record("Appraisal") = dms.CallProg("WIN.CUSTOMER.APPRAISAL.READ", dms.Record("tmp"))
        Else
            _newAppraisal = True
            dms.Data("tmp", 1, 0, 0) = _CustomerId
            dms.Data("tmp", 2, 0, 0) = dmsUser.StaffNo
            dms.Data("tmp", 3, 0, 0) = dmsUser.BranchNo
            dms.Record("Appraisal") = dms.CallProg("WIN.CUSTOMER.APPRAISAL.CREATE", dms.Record("tmp"))
        End If
        ' The stored _vdat is only replaced when a vehicle identity is supplied.
        If vDat IsNot Nothing Then _vdat = vDat

        _enqNo = EnquiryNo
        ' This runs after either branch, so field 150 of both read and newly created appraisals
        ' holds the enquiry number.
        dms.Data("Appraisal", 150, 0, 0) = _enqNo
        _isMultiPxAppraisal = MultiPX
    End Sub

End Class
