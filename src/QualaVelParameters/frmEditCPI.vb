''' <summary>
''' Edits one line of a finance table supplied by the caller. The constructor stores the table under
''' the "Finance" handle and gives both text boxes the line number through Vmc. OK only closes the
''' form, after which the caller reads FinanceRates to get the record back.
''' </summary>
Public Class frmEditCPI

    Dim _LineNo As Integer

#Region "Constuction Members"

    Public Sub New(ByVal FinanceTable As PrideRel.DynamicArray, ByVal CpiLineNo As Integer)
        MyBase.New()
        InitializeComponent()
        dms.CreateRecordOnly("Finance")
        dms.record("Finance") = FinanceTable
        _LineNo = CpiLineNo
        txtDescription.Vmc = _LineNo
        txtRate.Vmc = _LineNo
    End Sub

    Private Sub frmEditCPI_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnOk.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmEditCPI.btnOk_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property FinanceRates() As PrideRel.DynamicArray
        Get
            Return dms.record("Finance")
        End Get
    End Property

#End Region

End Class
