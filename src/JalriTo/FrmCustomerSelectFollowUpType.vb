''' <summary>
''' Lets the user pick a customer enquiry follow-up type: the constructor queries the types for the
''' user's branch asynchronously, selecting a row stores its description and day count and closes
''' the form, and callers read the choice from the read-only properties, which stay empty and zero
''' if nothing was picked.
''' </summary>
Public Class frmCustomerSelectFollowUpType
    Private _description As String = "",
            _days As Integer = 0

    Public Sub New()
        InitializeComponent()

        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
        rptSelectFollowUpType.GridView1.OptionsView.ColumnAutoWidth = True
        rptSelectFollowUpType.PopulateCallAsync("WIN.CUSTOMER.ENQUIRY.FOLLOW.UP.TYPES",
                                                    dms.Record("tmp"), False)
    End Sub

    Private Sub rptSelectFollowUpType_RowSelected(ByVal RowNo As Integer) Handles rptSelectFollowUpType.RowSelected
        Try
            Dim description As String = rptSelectFollowUpType.Item(RowNo, 1)
            ' Days are converted before either field is set, so a non-numeric value leaves both
            ' fields unchanged and the form open.
            _days = CInt(rptSelectFollowUpType.Item(RowNo, 2))
            _description = description
            Close()
        Catch ex As Exception
            WriteDiagnostics("frmCustomerSelectFollowUpType_rptSelectFollowUpType_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Public ReadOnly Property typeDescription As String
        Get
            Return _description
        End Get
    End Property
    Public ReadOnly Property typeDays As Integer
        Get
            Return _days
        End Get
    End Property
End Class
