' Lists a customer's approved appraisals and lets the user pick one. On load, the customer id
' given to the constructor is written into a temporary record, which is passed to the list's
' asynchronous populate call. Selecting a row reads that appraisal into the "Appraisal" record,
' sets the dialog result to OK and closes the form. The read-only properties read fields from that
' record, so their values come from the row last selected.
Imports TalvoTia
Imports DorleVo
Imports DmsObjects
Imports MinoZa


Public Class frmRecallAppraisal
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Set only by the constructor, and sent as field 1 of the list request.
    ''' </summary>
    Private _CustomerId As String
    Public Sub New(ByVal CustomerId As String)
        MyBase.New()
        InitializeComponent()
        _CustomerId = CustomerId
    End Sub

    Private Sub frmRecallAppraisal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sStoredProcedure As String

        Try
            sStoredProcedure = "WIN.CUSTOMER.APPRAISAL.APPROVED.LIST"
            dms.CreateRecordOnly("tmp")
            ' Field 1 of "tmp" carries the customer id as the input to the stored procedure.
            dms.data("tmp", 1, 0, 0) = _CustomerId
            rptAppraisalList.PopulateCallAsync(sStoredProcedure, dms.record("tmp"), False)

        Catch exError As Exception
            WriteDiagnostics("frmRecallAppraisal_frmRecallAppraisal_Load - Error: " & exError.Message, Nothing)
        End Try
    End Sub
    Public ReadOnly Property Type() As String
        Get
            Return dms.data("Appraisal", 10, 0, 0)
        End Get
    End Property
    Public ReadOnly Property RegNo() As String
        Get
            Return dms.data("Appraisal", 12, 0, 0)
        End Get
    End Property
    Public ReadOnly Property ModelCode() As String
        Get
            ' Value marks in the model code are replaced by dots, so a two-value code A, B becomes
            ' "A.B".
            Return dms.data("Appraisal", 11, 0, 0).Replace(DorleVo.clsDmsData.VM, ".")
        End Get
    End Property
    Public ReadOnly Property RegDate() As String
        Get
            Return dms.data("Appraisal", 18, 0, 0)
        End Get
    End Property
    Public ReadOnly Property Mileage() As String
        Get
            Return dms.data("Appraisal", 24, 0, 0)
        End Get
    End Property
    Public ReadOnly Property MotExpiry() As String
        Get
            Return dms.data("Appraisal", 21, 0, 0)
        End Get
    End Property
    Public ReadOnly Property Colour() As String
        Get
            Return dms.data("Appraisal", 13, 0, 0)
        End Get
    End Property
    ''' <summary>
    ''' VatStatus and RefurbishmentCost always return "0" instead of reading the appraisal record.
    ''' </summary>
    Public ReadOnly Property VatStatus As String
        Get
            Return "0"
        End Get
    End Property
    Public ReadOnly Property RefurbishmentCost As String
        Get
            Return "0"
        End Get
    End Property
    Public ReadOnly Property TradeValue() As String
        Get
            Return dms.data("Appraisal", 4, 0, 0)
        End Get
    End Property
    Public ReadOnly Property CustomerPrice() As String
        Get
            Return dms.data("Appraisal", 9, 0, 0)
        End Get
    End Property
    Private Sub rptAppraisalList_RowSelected(ByVal RowNo As Integer) Handles rptAppraisalList.RowSelected

        Try
            ' Column 0 of the selected row is the key used to read the APPRAISALS record into
            ' "Appraisal". If this throws, the error is logged and the form stays open without an
            ' OK result.
            dms.createrecord("Appraisal", "APPRAISALS", rptAppraisalList.Item(RowNo, 0), DorleVo.clsDmsData.ReadAction.Read)
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        Catch exError As Exception
            WriteDiagnostics("frmRecallAppraisal_rptAppraisalList_RowSelected - Error: " & exError.Message, Nothing)
        End Try
    End Sub
End Class
