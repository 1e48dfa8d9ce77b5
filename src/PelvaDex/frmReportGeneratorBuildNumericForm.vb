''' <summary>
''' Collects a numeric From/To range for a subscriber: loading creates the dms record "tmp",
''' clicking OK raises Add with the form itself, and the handler then reads NumericFrom and
''' NumericTo, which return fields 1 and 2 of that record.
''' </summary>
Public Class frmReportGeneratorBuildNumericForm
    Inherits TalvoTia.frmDmsBase


    Public Event Add(ByVal form As frmReportGeneratorBuildNumericForm)

    Private Sub frmMarketingBuildInputDataForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Both range properties read this record, so it must exist before they are used; a
            ' failure here is only logged.
            dms.CreateRecordOnly("tmp")
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmReportGeneratorBuildNumericForm_frmMarketingBuildInputDataForm_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            RaiseEvent Add(Me)
            'received data passed back field by field
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmReportGeneratorBuildNumericForm_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public Property Label() As String
        Get
            ' Returns the text with its suffix, so after setting "Price" this gives "Price From",
            ' not "Price".
            Return Label1.Text
        End Get
        Set(ByVal Value As String)
            Label1.Text = Value & " From"
            Label2.Text = Value & " To"

        End Set
    End Property
    Public ReadOnly Property NumericFrom() As String
        Get
            Return dms.data("tmp", 1)
        End Get
    End Property
    Public ReadOnly Property NumericTo() As String
        Get
            Return dms.data("tmp", 2)
        End Get

    End Property

End Class
