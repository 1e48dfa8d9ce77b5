' Shows one checkbox whose answer is kept in a scratch record named "tmp", which is created when
' the form loads. The caller sets Label_1, which gives the checkbox its caption and makes it
' visible. When OK is clicked, the form raises Add with itself, so the subscriber can read txt.
' Apart from the click handler, each member logs its own exceptions through WriteDiagnostics.
Imports DorleVo
Imports TalvoTia

Public Class frmNewMarketingBuildCheckBoxForm
    Inherits TalvoTia.frmDmsBase

    Public Event Add(ByVal form As frmNewMarketingBuildCheckBoxForm)

    Private Sub frmNewMarketingBuildInputDataForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' txt depends on this record; if creation fails, the error is only logged, and txt
            ' later returns Nothing.
            Me.dms.CreateRecordOnly("tmp")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingBuildCheckBoxForm.frmNewMarketingBuildInputDataForm_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' This handler has no Try, so an exception thrown by an Add subscriber propagates out of
        ' the click.
        RaiseEvent Add(Me)
    End Sub


#Region "Customer props"

    Public Property Label_1() As String
        Get
            Try
                Return Me.DmsCheckBox1.Text
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmNewMarketingBuildCheckBoxForm.Label_1 - Error: " & ex.Message, Nothing)
                Return Nothing
            End Try
        End Get
        Set(ByVal Value As String)
            Try
                Me.DmsCheckBox1.Text = Value
                ' Assigning a caption also makes the checkbox visible, so this one property is all
                ' a caller needs to show it.
                Me.DmsCheckBox1.Visible = True
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmNewMarketingBuildCheckBoxForm.Label_1 - Error: " & ex.Message, Nothing)
            End Try
        End Set
    End Property

    Public ReadOnly Property txt() As String
        Get
            Try
                ' Returns the stored field as it is, without the VM-to-SVM replacement that
                ' BranchList applies in the branch form.
                Return Me.dms.Data("tmp", 1, 0, 0)
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmNewMarketingBuildCheckBoxForm.txt - Error: " & ex.Message, Nothing)
                Return Nothing
            End Try
        End Get
    End Property

#End Region

End Class
