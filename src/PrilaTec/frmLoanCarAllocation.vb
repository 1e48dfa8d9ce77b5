' Lists loan cars for a job card and records the chosen car's id back into that job card. Callers
' pass the job card to a constructor, show the form, then read JobCard and LoanCarDesc once it
' closes. On load, selected job card fields and a branch number go into a temporary parameter
' record sent to WIN.LOAN.CARS.DISPLAY.
Imports TalvoTia
Imports PrideRel

Public Class frmLoanCarAllocation
    Inherits frmDmsBase

    ''' <summary>
    ''' Defaults to the current user's branch; only the two-argument constructor overrides it.
    ''' </summary>
    Private _BranchNo As String = CStr(dmsuser.BranchNo)

    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Sub New(ByVal JobCard As DynamicArray)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        dms.createrecord("Jobcard", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.ParamPickFile)
        ' The newly created record is replaced by the caller's job card, which the load step reads
        ' from.
        dms.record("Jobcard") = JobCard

    End Sub

    Sub New(ByVal JobCard As DynamicArray, ByVal BranchNo As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        dms.createrecord("Jobcard", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.ParamPickFile)
        dms.record("Jobcard") = JobCard
        _BranchNo = BranchNo
    End Sub

    Private Sub frmLoanCarAllocation_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            dms.createrecord("Temp", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.ParamPickFile)
            ' Field 16 value 1 maps to parameter 1, and fields 18, 17 and 19 map to parameters 2,
            ' 3 and 4, so 17 and 18 swap places.
            dms.data("Temp", 1, 0, 0) = dms.data("Jobcard", 16, 1, 0)
            dms.data("Temp", 2, 0, 0) = dms.data("Jobcard", 18, 0, 0)
            dms.data("Temp", 3, 0, 0) = dms.data("Jobcard", 17, 0, 0)
            dms.data("Temp", 4, 0, 0) = dms.data("Jobcard", 19, 0, 0)
            dms.data("Temp", 5, 0, 0) = _BranchNo
            rptLoanCars.PopulateCallAsync("WIN.LOAN.CARS.DISPLAY", dms.record("Temp"), False)

            ' Columns 4 through 16, thirteen in all, get a fixed narrow width of 35.
            For n = 4 To 16
                rptLoanCars.Splits(0).DisplayColumns(n).Width = 35
            Next
        Catch Ex As Exception
            WriteDiagnostics("frmLoanCarAllocation_frmLoanCarAllocation_Load - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptLoanCars_RowSelected(RowNo As Integer) Handles rptLoanCars.RowSelected
        ' Column 0 holds the car id that LoanCarDesc later looks up.
        dms.data("JobCard", 14, 0, 0) = rptLoanCars.Item(RowNo, 0)
        Me.Close()
    End Sub

    Public ReadOnly Property JobCard() As DynamicArray
        Get
            Return dms.record("Jobcard")
        End Get
    End Property

    Public ReadOnly Property LoanCarDesc() As String
        Get
            ' An empty field 14 means no car was chosen, so there is no description.
            If dms.data("JobCard", 14, 0, 0) = "" Then
                Return ""
            End If

            ' This scans the displayed rows for the chosen id and joins columns 1 and 2 with a
            ' space; it returns empty if the id is not listed.
            For n = 0 To rptLoanCars.Splits(0).Rows.Count - 1
                If rptLoanCars.Item(n, 0) = dms.data("Jobcard", 14, 0, 0) Then
                    Return rptLoanCars.Item(n, 1) & " " & rptLoanCars.Item(n, 2)
                End If
            Next
            Return ""
        End Get
    End Property

End Class
