' Collects a branch list into a scratch record named "tmp", which the inherited dms object creates
' when the form loads. When OK is clicked, the form raises Add with itself, so the subscriber can
' read BranchList and set Label. The button does nothing else, so a caller must handle Add to get
' the result. Every member catches its own exceptions, logs them through WriteDiagnostics and does
' not rethrow.
Imports DorleVo
Imports TalvoTia

Public Class frmNewMarketingBuildBranchForm
    Inherits TalvoTia.frmDmsBase

    Public Event Add(ByVal form As frmNewMarketingBuildBranchForm)

    ''' <summary>
    ''' BranchList reads the "tmp" record, so it must exist first; a failure here is only logged,
    ''' and later BranchList reads then fail and return Nothing.
    ''' </summary>
    Private Sub frmNewMarketingBuildInputDataForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Me.dms.CreateRecordOnly("tmp")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingBuildBranchForm.frmNewMarketingBuildInputDataForm_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' Exceptions thrown by an Add subscriber are caught and logged here, so they never
            ' leave the click.
            RaiseEvent Add(Me)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingBuildBranchForm.btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub


#Region "Customer props"

    Public Property Label() As String
        Get
            Try
                Return Me.Label1.Text
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmNewMarketingBuildBranchForm.Label - Error: " & ex.Message, Nothing)
                Return Nothing
            End Try
        End Get
        Set(ByVal Value As String)
            Try
                Me.Label1.Text = Value
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmNewMarketingBuildBranchForm.Label - Error: " & ex.Message, Nothing)
            End Try
        End Set
    End Property

    Public ReadOnly Property BranchList() As String
        Get
            Try
                ' Each clsDmsData.VM delimiter in the stored text is replaced with clsDmsData.SVM,
                ' so a list with several entries comes back joined by the SVM separator.
                Return Me.dms.Data("tmp", 1, 0, 0).Replace(clsDmsData.VM, clsDmsData.SVM)
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmNewMarketingBuildBranchForm.BranchList - Error: " & ex.Message, Nothing)
                ' A read failure gives Nothing, not an empty string, so callers must check for it.
                Return Nothing
            End Try
        End Get
    End Property

#End Region

End Class
