''' <summary>
''' Lists the entries of field 5 of a job card record for one line, and lets privileged users close
''' the form with a removal flag set. The constructor stores the passed array as the "JobCard"
''' record and binds the three text boxes and the list to the given line before load fills the list.
''' JobCard and _toDelete are public, so they stay readable once the form is shown.
''' </summary>
Public Class frmJobAllocateTechTime
    Inherits TalvoTia.frmDmsBase

    Sub New(ByVal JobCard As PrideRel.DynamicArray, ByVal LineNo As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        dms.CreateRecordOnly("JobCard")
        dms.record("JobCard") = JobCard
        Me.DmsTextBox1.Vmc = LineNo
        Me.DmsTextBox2.Vmc = LineNo
        Me.DmsTextBox3.Vmc = LineNo
        Me.lstRequest.Vmc = LineNo
        ' Privilege "1061" alone decides whether the removal button appears.
        If dmsuser.HasPrivilege("1061") Then
            Me.BtnRemoveClocking.Visible = True
        Else
            Me.BtnRemoveClocking.Visible = False
        End If

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Only BtnRemoveClocking sets this, so closing any other way leaves it False.
    ''' </summary>
    Public _toDelete As Boolean = False

    Private Sub frmJobAllocateTechTime_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim x As Integer
            Dim count As Integer = dms.Dcount("JobCard", 5, 0)
            ' A count of zero gives an upper bound of -1, which makes empty arrays rather than
            ' failing.
            Dim pdescription(count - 1) As String
            Dim pvalue(count - 1) As String
            For x = 1 To count
                pdescription(x - 1) = dms.data("JobCard", 5, x, 0)
                ' Each value is the entry's 1-based position as text, so three entries give "1",
                ' "2" and "3".
                pvalue(x - 1) = x
            Next
            Me.lstRequest.Description = pdescription
            Me.lstRequest.Value = pvalue
        Catch ex As Exception
            WriteDiagnostics("frmJobAllocateTechTime.vb_frmJobAllocateTechTime_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Public ReadOnly Property JobCard() As PrideRel.DynamicArray
        Get
            Return dms.record("JobCard")
        End Get
    End Property

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub txtRequest_Load(sender As Object, e As EventArgs)
    End Sub

    Private Sub BtnRemoveClocking_Click(sender As Object, e As EventArgs) Handles BtnRemoveClocking.Click
        Try
            ' The flag is set before Close so it is already True when the form closes.
            _toDelete = True
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmJobAllocateTechTime.vb_BtnRemoveClocking_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
