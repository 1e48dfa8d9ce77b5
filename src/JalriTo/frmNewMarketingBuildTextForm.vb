' Lets the user enter values held in a "tmp" record that is prepared on load, then passes the form
' itself to Add handlers on OK. Those handlers read txt and SelectionType from that record.
Imports TalvoTia

Public Class frmNewMarketingBuildTextForm
    Inherits TalvoTia.frmDmsBase


    Public Event Add(ByVal form As frmNewMarketingBuildTextForm)

    Private Sub frmNewMarketingBuildInputDataForm_Load(ByVal sender As System.Object,
                                                       ByVal e As System.EventArgs) _
                                                       Handles Me.Load
        Try
            ' The "tmp" record must exist before txt or SelectionType are read, since both read
            ' from it.
            dms.CreateRecordOnly("tmp")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingBuildTextForm.frmNewMarketingBuildInputDataForm_Load - Error: " &
                             ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' Handlers run during RaiseEvent, so any exception they throw is caught here and only
            ' logged.
            RaiseEvent Add(Me)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingBuildTextForm.btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Lets the caller set the caption on Label1 before showing the form.
    ''' </summary>
    Public Property Label_1 As String
        Get
            Return Label1.Text
        End Get
        Set(value As String)
            Label1.Text = value
        End Set
    End Property

    Public ReadOnly Property txt As String
        Get
            ' Field 1 of "tmp" is the entered text and field 2 is the selection type.
            Return dms.Data("tmp", 1)
        End Get
    End Property

    Public ReadOnly Property SelectionType As String
        Get
            Return dms.Data("tmp", 2)
        End Get
    End Property

End Class
