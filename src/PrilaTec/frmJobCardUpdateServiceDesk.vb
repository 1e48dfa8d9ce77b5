''' <summary>
''' Lets the user pick a service desk for a job card: the passed-in record is kept in the dms store,
''' the desk lookup is filled from the current user's branch, and OK writes the selection back into
''' the stored record, which callers read through Jobcard.
''' </summary>
Public Class frmJobCardUpdateServiceDesk
    Sub New(ByVal jobcard As PrideRel.DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        dms.CreateRecordOnly("Jobcard")

        dms.record("Jobcard") = jobcard

    End Sub


    Private Sub frmJobCardUpdateServiceDesk_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The lookup list is keyed by branch, so branch 3 gives "WORKSHOP.DESKS.3".
        DmsLookup1.LookupItemName = "WORKSHOP.DESKS." & frmDmsBase.dmsuser.BranchNo

    End Sub

    Public Property Jobcard() As PrideRel.DynamicArray
        Get
            Return dms.record("JobCard")
        End Get
        Set(ByVal value As PrideRel.DynamicArray)
            dms.record("JobCard") = value
        End Set
    End Property

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        Try

            ' The selected desk goes into position 151, 1, 0 of the stored record.
            dms.data("JobCard", 151, 1, 0) = DmsLookup1.SelectedText

        Catch ex As Exception

            ' Failures are only logged, not rethrown.
            WriteDiagnostics("frmJobCardUpdateServiceDesk.vb_btnOk_Click - Error: " + ex.Message, Nothing)

        End Try

    End Sub

End Class
