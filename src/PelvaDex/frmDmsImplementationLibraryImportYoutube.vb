' Lets the user pick a YouTube channel entry from a report list and hands its details back to the
' caller through public properties. On load the form fills the report by calling
' "WIN.DMS.YOUTUBE.CHANNEL.LIST" with a one-field "tmp" record. Choosing a row copies four of its
' columns into the properties and closes the form, so the caller reads them once the form has
' closed.
Imports DevExpress.Utils.VisualEffects
Imports DevExpress.XtraEditors

Imports TalvoTia
Imports DorleVo

Public Class frmDmsImplementationLibraryImportYoutube

    ''' <summary>
    ''' The Await lets the form show before the report has filled, and the Try keeps a failing call
    ''' from escaping this Async Sub by showing its message under the form's caption.
    ''' </summary>
    Private Async Sub frmDmsImplementationLibraryImportYoutube_Load(sender As Object, e As EventArgs) Handles Me.Load
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = "1"
        Try
            Await DmsReport1.PopulateCallAsync("WIN.DMS.YOUTUBE.CHANNEL.LIST", dms.record("tmp"), False)
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try

    End Sub
    Private _Title As String
    Public Property Title() As String
        Get
            Return _Title
        End Get
        Set(value As String)
            _Title = value
        End Set
    End Property
    Private _Description As String
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(value As String)
            _Description = value
        End Set
    End Property
    Private _imageUrl As String
    Public Property imageUrl() As String
        Get
            Return _imageUrl
        End Get
        Set(value As String)
            _imageUrl = value
        End Set
    End Property
    Private _url As String

    ''' <summary>
    ''' The setter stores the raw value and the getter adds the embed prefix, so setting "abc" reads
    ''' back as the embed base followed by "abc", and writing a read value back would add the prefix
    ''' a second time.
    ''' </summary>
    Public Property Url() As String
        Get
            Return "https://youtube.com/embed/" & _url
        End Get
        Set(value As String)
            _url = value
        End Set
    End Property

    ''' <summary>
    ''' Column 0 goes through the Url setter, so it is stored unprefixed.
    ''' </summary>
    Private Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2
        Url = DmsReport1.Item(rowNo, 0)
        Title = DmsReport1.Item(rowNo, 1)
        Description = DmsReport1.Item(rowNo, 2)
        imageUrl = DmsReport1.Item(rowNo, 3)
        Me.Close()
    End Sub

    Private Sub DmsReport1_Load(sender As Object, e As EventArgs) Handles DmsReport1.Load

    End Sub
End Class
