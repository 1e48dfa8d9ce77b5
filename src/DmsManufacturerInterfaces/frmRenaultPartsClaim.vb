' Keeps the supplied job card in the dms store under the key "JobCard", gives three text boxes the
' request number as their Vmc, returns the job card through Jobcard, and closes from its close
' button.
Imports PrideRel
Imports TalvoTia
Public Class frmRenaultPartsClaim
    Inherits frmDmsBase

#Region "Declarations"

#End Region

#Region "Constructors and Destructors"

    Public Sub New(ByVal JobCard As DynamicArray, ByVal RequestNo As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        dms.CreateRecordOnly("JobCard")
        ' The Jobcard property reads this back with the same "JobCard" key, so the two strings
        ' must match.
        dms.record("JobCard") = JobCard

        DmsTextBox1.Vmc = RequestNo
        DmsTextBox2.Vmc = RequestNo
        DmsTextBox3.Vmc = RequestNo

    End Sub

#End Region

#Region "Form CodeLets"

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

#End Region

#Region "Form Window Objects"

#End Region

#Region "Form Properties"

    Public ReadOnly Property Jobcard() As DynamicArray
        Get
            ' Reads from dms instead of a field, so it returns whatever is stored under "JobCard"
            ' at the time of the call.
            Return dms.read("JobCard")
        End Get
    End Property

#End Region

#Region "Supporting Functions"

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

#End Region

End Class
