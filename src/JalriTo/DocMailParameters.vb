''' <summary>
''' Groups eight read/write values describing a mailing: an id, a CSV output name, the mailing name
''' and description, a template name and template file name, a document path and a document type.
''' Each property only stores and returns its backing field, with no validation, conversion or
''' defaults, so the strings stay Nothing and MailGuid stays Guid.Empty until they are assigned.
''' </summary>
Public Class DocMailParameters
    Private _MailGuid As Guid
    Public Property MailGuid As Guid
        Get
            Return _MailGuid
        End Get

        Set(value As Guid)
            _MailGuid = value
        End Set
    End Property

    Private _CsvOutName As String
    Public Property CsvOutName As String
        Get
            Return _CsvOutName
        End Get

        Set(value As String)
            _CsvOutName = value
        End Set
    End Property

    Private _MailingName As String
    Public Property MailingName As String
        Get
            Return _MailingName
        End Get

        Set(value As String)
            _MailingName = value
        End Set
    End Property

    Private _MailingDescription As String
    Public Property MailingDescription As String
        Get
            Return _MailingDescription
        End Get

        Set(value As String)
            _MailingDescription = value
        End Set
    End Property

    Private _TemplateName As String
    Public Property TemplateName As String
        Get
            Return _TemplateName
        End Get

        Set(value As String)
            _TemplateName = value
        End Set
    End Property

    Private _TemplateFileName As String
    ''' <summary>
    ''' TemplateFileName is stored separately from TemplateName, and nothing here keeps the two
    ''' consistent.
    ''' </summary>
    Public Property TemplateFileName() As String
        Get
            Return _TemplateFileName
        End Get

        Set(ByVal Value As String)
            _TemplateFileName = Value
        End Set
    End Property

    Private _DocfilePath As String
    ''' <summary>
    ''' The path is stored exactly as given; it is not checked for existence or normalised.
    ''' </summary>
    Public Property DocfilePath As String
        Get
            Return _DocfilePath
        End Get

        Set(value As String)
            _DocfilePath = value
        End Set
    End Property


    Private _DocumentType As String
    ''' <summary>
    ''' Any string is accepted; no fixed set of document types is enforced here.
    ''' </summary>
    Public Property DocumentType As String
        Get
            Return _DocumentType
        End Get

        Set(value As String)
            _DocumentType = value
        End Set
    End Property

End Class
