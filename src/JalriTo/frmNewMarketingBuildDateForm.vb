' Collects a labelled from/to date pair and hands it to whoever listens for Add. Loading the form
' creates a "tmp" record in dms. The caller sets Label to caption both inputs, and clicking OK
' raises Add with the form itself. The handler then reads DateFrom and DateTo, which read
' positions 1 and 2 of that "tmp" record. Errors are passed to WriteDiagnostics and not rethrown.
Option Strict On
Option Explicit On
Imports DorleVo
Imports TalvoTia

Public Class frmNewMarketingBuildDateForm
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Carries the form rather than the values, so the handler pulls DateFrom and DateTo itself.
    ''' </summary>
    Public Event Add(ByVal form As frmNewMarketingBuildDateForm)

    Private Sub frmNewMarketingBuildInputDataForm_Load(ByVal sender As System.Object,
                                             ByVal e As System.EventArgs) _
            Handles MyBase.Load
        Try
            ' The "tmp" record must exist before DateFrom or DateTo are read.
            dms.CreateRecordOnly("tmp")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingBuildDateForm.frmNewMarketingBuildInputDataForm_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object,
                             ByVal e As System.EventArgs) _
            Handles btnOk.Click
        RaiseEvent Add(Me)
    End Sub

    Public Property Label() As String
        Get
            ' Returns the decorated caption: after setting "Build", this gives "Build From", not
            ' "Build".
            Return Label1.Text
        End Get
        Set(ByVal Value As String)
            Try
                Label1.Text = Value & " From"
                Label2.Text = Value & " To"
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmNewMarketingBuildDateForm.Label - Error: " & ex.Message, Nothing)
            End Try
        End Set
    End Property

    Public ReadOnly Property DateFrom() As String
        Get
            Try
                ' Same "tmp" record as DateTo, read at position 1 instead of 2.
                Return dms.data("tmp", 1, 0, 0)
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmNewMarketingBuildDateForm.DateFrom - Error: " & ex.Message, Nothing)
                ' A failed read yields Nothing, so callers see no value rather than an exception.
                Return Nothing
            End Try
        End Get
    End Property
    Public ReadOnly Property DateTo() As String
        Get
            Try
                Return dms.data("tmp", 2, 0, 0)
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmNewMarketingBuildDateForm.DateTo - Error: " & ex.Message, Nothing)
                Return Nothing
            End Try
        End Get
    End Property

End Class
