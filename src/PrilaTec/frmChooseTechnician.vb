Public Class frmChooseTechnician
    Private jobNo = ""

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Public Sub New(ByVal jobNo As String)

        Me.jobNo = jobNo
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private Sub frmChooseTechnician_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.DmsLookup1.LookupData = jobNo
            ' Set at Load, so these replace the designer values; the list is limited to the user's
            ' branch.
            Me.DmsLookup1.LookupAmc = dmsuser.BranchNo
        Catch ex As Exception
            ' Errors are only logged, and the dialog still opens with whatever lookup values were
            ' already set.
            WriteDiagnostics("frmChooseTechnician_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Public ReadOnly Property Technician() As String
        Get
            Return Me.dms.data("Data", 1, 0, 0)
        End Get
    End Property

End Class
