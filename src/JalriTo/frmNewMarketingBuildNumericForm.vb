''' <summary>
''' Collects a numeric from/to range. On load it creates a "tmp" record in dms. The Ok button raises
''' Add with the form itself, and the handler reads NumericFrom and NumericTo, which return slots 1
''' and 2 of that record. Those reads depend on the record that Load creates, so they belong after
''' the form has loaded.
''' </summary>
Public Class frmNewMarketingBuildNumericForm

#Region "Events"
    Public Event Add(ByVal form As frmNewMarketingBuildNumericForm)
#End Region

#Region "Form Events"
    Private Sub frmNewMarketingBuildInputDataForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            dms.CreateRecordOnly("tmp")

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingBuildNumericForm.frmNewMarketingBuildInputDataForm_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub
#End Region

#Region "Button Events"
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click

        RaiseEvent Add(Me)

    End Sub
#End Region

#Region "Properties"
    Public Property Label() As String

        Get

            ' Returns the suffixed caption: after setting "Price", this returns "Price From", not
            ' "Price".
            Return Label1.Text
        End Get

        Set(ByVal value As String)

            Try

                Label1.Text = value & " From"
                Label2.Text = value & " To"

            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmNewMarketingBuildNumericForm.Label - Error: " & ex.Message, Nothing)
            End Try

        End Set

    End Property

    Public ReadOnly Property NumericFrom() As String
        Get
            Return dms.data("tmp", 1, 0, 0)
        End Get
    End Property

    Public ReadOnly Property NumericTo() As String
        Get
            Return dms.data("tmp", 2, 0, 0)
        End Get
    End Property
#End Region
End Class
