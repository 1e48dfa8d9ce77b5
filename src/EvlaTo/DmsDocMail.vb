' Defines the option enums and their text forms for a document mailing, plus classes that wrap a
' template file and a mailing-list file and read their bytes. DocMailParameters lookups read only
' constants: enum values map to fixed strings, and the font tables are comma lists indexed by the
' FontCodes ordinal, which MailingOptions.AddressFontCodeString uses to keep an address font size
' inside a font's range. Template and MailingList each keep a path and a server flag, and their
' ReadFileData goes through a private OpenFileAsByteArray to FileUtility.ReadFile, which reads a
' local file directly or passes a server path to clsDmsData.ReadFile. Template loads its stored
' settings from SavedDocumentOptions while it is constructed, whereas MailingList needs its
' format-specific settings, such as fixed-width column widths, set before isValid is checked. Both
' return a meaningful guid only after RegisterGUID has stored it.
Imports DorleVo
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Dictionary
Imports Stimulsoft.Base.Drawing
Imports System.Runtime.InteropServices

''' <summary>
''' Groups the enums used by the mailing classes with lookups that turn them into their text forms;
''' a plain New DocMailParameters needs no setup because every lookup works from constants.
''' </summary>
Public Structure DocMailParameters
    Public Enum ServiceMode
        Live
        Test
    End Enum
    ''' <summary>
    ''' Turned into text by the default MailingListFormatString property, where Fixed and TAB get
    ''' the longer forms "Fixed width" and "Tab separated".
    ''' </summary>
    Public Enum MailingListFormats
        Excel
        CSV
        TAB
        Delimited
        Fixed
    End Enum
    Public Enum ProofOptions
        ClearRequest
        First
        FirstMidLast
    End Enum
    ''' <summary>
    ''' DocFormatString maps these to text; PostCard becomes "Postcard" with a lower-case c, so the
    ''' text is not always the member name.
    ''' </summary>
    Public Enum DocumentFormat
        A4Letter
        GreetingCard
        BusinessCard
        PostCard
    End Enum
    ''' <summary>
    ''' The Right variants get their own text forms in TemplateFormatString, and Template.Format
    ''' holds one of these values.
    ''' </summary>
    Public Enum TemplateFormat
        A4Letter
        BusinessCard
        GreetingCardA5
        PostcardA5
        PostcardA6
        PostcardA5Right
        PostcardA6Right
    End Enum
    Public Enum TemplateType
        Document
        PreformattedStream
    End Enum
    Public Enum EnvelopeSizes
        AsRequired
        C5
        C4
        C6
    End Enum
    Public Enum AddressNameFormats
        FullName
        FirstnameSurname
        TitleInitialSurname
        TitleSurname
        TitleFirstnameSurname
    End Enum
    Public Enum ReturnMessageFormats
        Text
        XML
        JSON
    End Enum
    Public Enum DeliveryTypes
        Standard
        First
        Courier
    End Enum
    Public Enum PaymentMethods
        TopUp
        Invoice
    End Enum

    ''' <summary>
    ''' Member order matters: each member's integer value (Arial = 0 through Verdana = 6) is used as
    ''' an index into _fontList, _fontSzMin and _fontSzMax, so adding, removing or reordering a
    ''' member needs the same change in all three strings.
    ''' </summary>
    Public Enum FontCodes
        Arial
        Courier
        Gotham
        Helvetica
        MetaOT
        Trebuchet
        Verdana
    End Enum

    Public ReadOnly Property defaultFont() As String
        Get
            ' FontCodes.Arial is 0, so this takes the first entry of the split list, "Arial".
            Return _fontList.Split(",")(FontCodes.Arial)
        End Get
    End Property

    Public ReadOnly Property defaultFormat() As String
        Get
            Return df
        End Get
    End Property

    ''' <summary>
    ''' The three lists run in parallel by position; for example Gotham, at index 2, has a minimum
    ''' size of 9 and a maximum of 12.
    ''' </summary>
    Private Const _fontList As String = "Arial,Courier,Gotham,Helvetica,MetaOT,Trebuchet,Verdana"
    Private Const _fontSzMin As String = "10,10,9,12,10,10,10"
    Private Const _fontSzMax As String = "14,14,12,14,12,12,12"

    Private _docformats() As String

    ''' <summary>
    ''' Shared by defaultFormat, DocFormatString and TemplateFormatString for their A4Letter cases,
    ''' so changing it changes the text all three return.
    ''' </summary>
    Private Const df As String = "A4Letter"

    ''' <summary>
    ''' Case Else is reached only when an integer outside the enum is cast to DocumentFormat, and
    ''' then an empty string is returned.
    ''' </summary>
    Public ReadOnly Property DocFormatString(DocFormat As DocumentFormat) As String
        Get
            Select Case DocFormat
                Case DocumentFormat.A4Letter
                    Return df
                Case DocumentFormat.BusinessCard
                    Return "BusinessCard"
                Case DocumentFormat.GreetingCard
                    Return "GreetingCard"
                Case DocumentFormat.PostCard
                    Return "Postcard"
                Case Else
                    Return String.Empty
            End Select
        End Get
    End Property

    Public ReadOnly Property TemplateFormatString(TemplateFmt As TemplateFormat) As String
        Get
            Select Case TemplateFmt
                Case TemplateFormat.A4Letter
                    Return df
                Case TemplateFormat.BusinessCard
                    Return "BusinessCard"
                Case TemplateFormat.GreetingCardA5
                    Return "GreetingCardA5"
                Case TemplateFormat.PostcardA5
                    Return "PostcardA5"
                Case TemplateFormat.PostcardA5Right
                    Return "PostcardA5Right"
                Case TemplateFormat.PostcardA6
                    Return "PostcardA6"
                Case TemplateFormat.PostcardA6Right
                    Return "PostcardA6Right"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Being the Default property, an instance can be indexed directly, so
    ''' pars(MailingListFormats.TAB) gives "Tab separated"; an out-of-range value falls back to
    ''' "CSV" instead of an empty string.
    ''' </summary>
    Default Public ReadOnly Property MailingListFormatString(DataFormat As MailingListFormats) As String
        Get
            Select Case DataFormat
                Case MailingListFormats.CSV
                    Return "CSV"
                Case MailingListFormats.Delimited
                    Return "Delimited"
                Case MailingListFormats.Excel
                    Return "Excel"
                Case MailingListFormats.Fixed
                    Return "Fixed width"
                Case MailingListFormats.TAB
                    Return "Tab separated"
                Case Else
                    Return "CSV"
            End Select
        End Get
    End Property

    ''' <summary>
    ''' These three return fixed field names for the mailing, template and mailing-list identifiers,
    ''' so callers use these properties instead of repeating the literals.
    ''' </summary>
    Public ReadOnly Property MailGUIDFieldName() As String
        Get
            Return "MailingGUID"
        End Get
    End Property

    Public ReadOnly Property TemplateGUIDFieldName() As String
        Get
            Return "TemplateGUID"
        End Get
    End Property

    Public ReadOnly Property MailListGUIDFieldName() As String
        Get
            Return "MailingListGUID"
        End Get
    End Property

    ''' <summary>
    ''' The list is split again on every call and indexed by the enum's integer value; a value
    ''' outside 0 to 6 raises IndexOutOfRangeException.
    ''' </summary>
    Public ReadOnly Property FontCodeString(FontCode As FontCodes) As String
        Get
            Return _fontList.Split(",")(FontCode)
        End Get
    End Property

    Public ReadOnly Property FontMin(FontCode As FontCodes) As Integer
        Get
            ' The entry is parsed as it stands, so for Helvetica (index 3) the text "12" becomes
            ' 12; a non-numeric entry would make Integer.Parse throw.
            Return Integer.Parse(_fontSzMin.Split(",")(FontCode))
        End Get
    End Property

    Public ReadOnly Property FontMax(FontCode As FontCodes) As Integer
        Get
            Return Integer.Parse(_fontSzMax.Split(",")(FontCode))
        End Get
    End Property

End Structure

''' <summary>
''' Holds the caller's choices for one mailing as public fields with defaults, and its String
''' properties turn the current enum choices into their text forms.
''' </summary>
Public Class MailingOptions

    Public DocumentFormat As DocMailParameters.DocumentFormat = DocMailParameters.DocumentFormat.A4Letter
    Public Monochrome As Boolean = True
    Public Duplex As Boolean = False
    Public DeliveryType As DocMailParameters.DeliveryTypes = DocMailParameters.DeliveryTypes.Standard
    Public DeliverToMe As Boolean = False
    Public DespatchDate As Date
    Public DespatchASAP As Boolean = False
    Public AddressNamePrefix As String = String.Empty
    Public AddressNameFormat As DocMailParameters.AddressNameFormats = DocMailParameters.AddressNameFormats.FullName
    Public DiscountCode As String = String.Empty
    Public MinEnvelopeSize As DocMailParameters.EnvelopeSizes = DocMailParameters.EnvelopeSizes.AsRequired
    Public MessageReturnFormat As DocMailParameters.ReturnMessageFormats = DocMailParameters.ReturnMessageFormats.Text
    ''' <summary>
    ''' A new instance starts in Test mode, so Live has to be set explicitly.
    ''' </summary>
    Public ServiceMode As DocMailParameters.ServiceMode = DocMailParameters.ServiceMode.Test
    Public FontCode As DocMailParameters.FontCodes = DocMailParameters.FontCodes.Arial
    ''' <summary>
    ''' The default of 10 lies within every font's range except Helvetica, whose minimum is 12.
    ''' </summary>
    Public FontSize As Integer = 10
    Public PaymentMethod As DocMailParameters.PaymentMethods = DocMailParameters.PaymentMethods.TopUp

    ''' <summary>
    ''' Used only for the font name and size-range lookups in AddressFontCodeString.
    ''' </summary>
    Private _pars As New DocMailParameters

    ''' <summary>
    ''' Gives the name-format choice as spaced words, for example TitleInitialSurname becomes "Title
    ''' Initial Surname".
    ''' </summary>
    Public ReadOnly Property AddressNameFormatString() As String
        Get
            Select Case AddressNameFormat
                Case DocMailParameters.AddressNameFormats.FullName
                    Return "Full Name"
                Case DocMailParameters.AddressNameFormats.FirstnameSurname
                    Return "Firstname Surname"
                Case DocMailParameters.AddressNameFormats.TitleFirstnameSurname
                    Return "Title Firstname Surname"
                Case DocMailParameters.AddressNameFormats.TitleInitialSurname
                    Return "Title Initial Surname"
                Case DocMailParameters.AddressNameFormats.TitleSurname
                    Return "Title Surname"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    Public ReadOnly Property ReturnMsgFormatString() As String
        Get
            Select Case MessageReturnFormat
                Case DocMailParameters.ReturnMessageFormats.JSON
                    Return "JSON"
                Case DocMailParameters.ReturnMessageFormats.Text
                    Return "Text"
                Case DocMailParameters.ReturnMessageFormats.XML
                    Return "XML"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    Public ReadOnly Property DeliveryTypeString() As String
        Get
            Select Case DeliveryType
                Case DocMailParameters.DeliveryTypes.Courier
                    Return "Courier"
                Case DocMailParameters.DeliveryTypes.First
                    Return "First"
                Case DocMailParameters.DeliveryTypes.Standard
                    Return "Standard"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    ''' <summary>
    ''' AsRequired gives an empty string, the same result as Case Else, so no size text is produced
    ''' unless C4, C5 or C6 is chosen.
    ''' </summary>
    Public ReadOnly Property MinEnvelopeSizeString() As String
        Get
            Select Case MinEnvelopeSize
                Case DocMailParameters.EnvelopeSizes.AsRequired
                    Return String.Empty
                Case DocMailParameters.EnvelopeSizes.C4
                    Return "C4"
                Case DocMailParameters.EnvelopeSizes.C5
                    Return "C5"
                Case DocMailParameters.EnvelopeSizes.C6
                    Return "C6"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    Public ReadOnly Property PaymentMethodString() As String
        Get
            Select Case PaymentMethod
                Case DocMailParameters.PaymentMethods.TopUp
                    Return "TopUp"
                Case DocMailParameters.PaymentMethods.Invoice
                    Return "Invoice"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    ''' <summary>
    ''' Works from its arguments, not from the FontCode and FontSize fields, so callers pass those
    ''' values in. A size outside the font's range is replaced by the font's minimum rather than the
    ''' nearer bound: Gotham with 16 exceeds the maximum of 12 and gives "Gotham 9", while Verdana
    ''' with 11 stays "Verdana 11".
    ''' </summary>
    Public Function AddressFontCodeString(FontCode As DocMailParameters.FontCodes, FontSize As Integer) As String

        Try
            Dim ValidSizeOK As Boolean = True
            Dim fc As String = _pars.FontCodeString(FontCode)
            If FontSize > _pars.FontMax(FontCode) Or FontSize < _pars.FontMin(FontCode) Then
                FontSize = _pars.FontMin(FontCode)
            End If
            Return String.Concat(fc, " ", FontSize)

        Catch ex As Exception
            ' Any failure, such as a font code outside the tables, is passed to
            ' frmDmsBase.LogError with a prefix and ends in an empty string, so callers have to
            ' handle "".
            frmDmsBase.LogError("DmsDocMail_AddressFontCodeString - Error: " & ex.Message)
            Return ""
        End Try

    End Function

End Class

''' <summary>
''' Carries a separate DocMailError text besides the base Exception message; with only a
''' parameterless constructor, that text is set through the property after the exception is created.
''' </summary>
Public Class DocMailException
    Inherits Exception

    Private _docMailError As String

    Public Sub New()
        MyBase.New()
    End Sub

    Public Property DocMailError As String
        Get
            Return _docMailError
        End Get
        Set(value As String)
            _docMailError = value
        End Set
    End Property

End Class

''' <summary>
''' Wraps one template file: the constructor fills the public settings from the stored options for
''' its file name, and ReadFileData returns the file's bytes either from the local disk or through
''' the server reader.
''' </summary>
Public Class Template

    Public IncludeAddressPanel As Boolean = True
    Public Name As String
    Public MailingGuid As Guid
    Public ProtectionPassword As String = String.Empty
    Public EncryptionPassword As String = String.Empty
    Public IsColour As Boolean
    Public IsDuplex As Boolean
    Public AddressFont As String
    Public AddressFontSize As Integer
    ''' <summary>
    ''' Set from the stored options in the constructor, separately from Format, which holds the
    ''' template layout.
    ''' </summary>
    Public docFormat As DocMailParameters.DocumentFormat
    Private _fUtil As FileUtility
    Private _pars As New DocMailParameters
    Private _path As String = String.Empty
    Private _filename As String = String.Empty
    Private _error As String = String.Empty
    Private _serverSide As Boolean = False
    Private _type As DocMailParameters.TemplateType = DocMailParameters.TemplateType.Document
    Private _dmGuid As Guid
    Private _savedOptions As SavedDocumentOptions
    Public Format As DocMailParameters.TemplateFormat = DocMailParameters.TemplateFormat.A4Letter

    ''' <summary>
    ''' Steps run in order and share one Try, so if any step throws, the message is logged and every
    ''' later field keeps its declared default, for example Format stays A4Letter and both passwords
    ''' stay empty.
    ''' </summary>
    Public Sub New(TemplateFilePath As String, IsServerFile As Boolean)

        Try
            _fUtil = New FileUtility
            _path = TemplateFilePath
            ' The file name has to be worked out first because the stored options are looked up
            ' with it.
            _filename = _fUtil.FileNameFromPath(_path)
            _serverSide = IsServerFile
            ' SavedDocumentOptions is given the file name alone, not the full path.
            _savedOptions = New SavedDocumentOptions(_filename)
            _savedOptions.ReadFromServer()
            With _savedOptions
                ProtectionPassword = .ProtectionPassword
                EncryptionPassword = .EncryptionPassword
                ' Replaces the A4Letter default declared on the Format field with the stored
                ' value.
                Format = .TemplateFormat
                IsColour = .isColour
                IsDuplex = .isDuplex
                AddressFont = .FontCode
                AddressFontSize = .FontSize
                docFormat = .DocFormat
            End With
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_New - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Until this is called, guid returns Guid.Empty, the default value of a Guid field.
    ''' </summary>
    Public Sub RegisterGUID(templateGuid As Guid)
        Try
            _dmGuid = templateGuid
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_RegisterGUID - Error: " & ex.Message)
        End Try
    End Sub

    Public ReadOnly Property guid() As Guid
        Get
            Return _dmGuid
        End Get
    End Property

    Public ReadOnly Property FormatString() As String
        Get
            Return _pars.TemplateFormatString(Format)
        End Get
    End Property

    Public ReadOnly Property Filename() As String
        Get
            Return _filename
        End Get
    End Property

    ''' <summary>
    ''' Reverses FontCodeString, so template("Verdana") gives FontCodes.Verdana (6); any name not
    ''' listed, including an empty string, falls back to Arial instead of failing.
    ''' </summary>
    Default Public ReadOnly Property FontCodeNo(FontCode As String) As DocMailParameters.FontCodes
        Get
            Select Case FontCode
                Case "Arial"
                    Return DocMailParameters.FontCodes.Arial
                Case "Trebuchet"
                    Return DocMailParameters.FontCodes.Trebuchet
                Case "Courier"
                    Return DocMailParameters.FontCodes.Courier
                Case "Gotham"
                    Return DocMailParameters.FontCodes.Gotham
                Case "Helvetica"
                    Return DocMailParameters.FontCodes.Helvetica
                Case "MetaOT"
                    Return DocMailParameters.FontCodes.MetaOT
                Case "Verdana"
                    Return DocMailParameters.FontCodes.Verdana
                Case Else
                    Return DocMailParameters.FontCodes.Arial
            End Select
        End Get
    End Property

    Public ReadOnly Property TemplateTypeString() As String
        Get
            Select Case _type
                Case DocMailParameters.TemplateType.Document
                    Return "Document"
                Case DocMailParameters.TemplateType.PreformattedStream
                    Return "Preformatted Stream"
                Case Else
                    Return ""
            End Select
        End Get
    End Property

    Public ReadOnly Property Path() As String
        Get
            Return _path
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing when no FileUtility exists or when a local file is missing; a server path
    ''' goes straight to ReadFile with FromServer set to True.
    ''' </summary>
    Public Function ReadFileData() As Byte()
        Return OpenFileAsByteArray(_path)
    End Function

    Private Function OpenFileAsByteArray(ByVal FilePath As String) As Byte()

        Dim FSteam As Byte() = Nothing

        If _fUtil IsNot Nothing Then
            ' A local path is checked first so that a missing file gives Nothing without any
            ' attempt to open it, while a server path skips the check and goes straight to
            ' ReadFile.
            If Not _serverSide AndAlso Not _fUtil.FileExists(FilePath) Then
                Return FSteam
            Else
                Return _fUtil.ReadFile(FilePath, _serverSide)
            End If
        Else
            Return FSteam
        End If

    End Function

End Class

''' <summary>
''' Describes one mailing-list source file: its path, format and the settings that format needs,
''' with isValid checking those settings and ValidationError giving the reason for the last failure.
''' </summary>
Public Class MailingList

    Private _filePath As String = String.Empty
    Private _fileName As String = String.Empty
    Private _fileFrmt As DocMailParameters.MailingListFormats
    Private _fileUtil As New FileUtility
    Private _serverSide As Boolean
    ''' <summary>
    ''' Comma-separated fixed-width column widths, for example "10,20,30"; it stays Nothing until
    ''' the first AddColumnWidth call, and the column numbers taken by the public methods count from
    ''' 1.
    ''' </summary>
    Private _widths As String
    Private _params As New DocMailParameters
    Private _error As String
    Private _dmGuid As Guid

    ''' <summary>
    ''' Starts as a tab, and isValid for Delimited files accepts only a delimiter of exactly one
    ''' character.
    ''' </summary>
    Public Delimiter As String = vbTab
    ''' <summary>
    ''' Defaults to 0, which isValid accepts because it rejects only negative sheet numbers.
    ''' </summary>
    Public ExcelSheetNumber As Integer
    Public HasHeaders As Boolean = False

    ''' <summary>
    ''' Only stores the path, its file name, the format and the server flag; whether the file exists
    ''' is checked later in isValid.
    ''' </summary>
    Public Sub New(FilePath As String, FileFormat As DocMailParameters.MailingListFormats, Optional FromServer As Boolean = False)
        Try
            _filePath = FilePath
            _fileName = _fileUtil.FileNameFromPath(FilePath)
            _fileFrmt = FileFormat
            _serverSide = FromServer
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_New - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A comma is added only when widths already exist, so the first value has no leading comma;
    ''' calling with 10 and then 20 gives "10,20".
    ''' </summary>
    Public Sub AddColumnWidth(Value As Integer)

        Try
            If Not String.IsNullOrEmpty(_widths) Then
                _widths = _widths & ","
            End If
            _widths = _widths & Value
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_AddColumnWidth - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Inserts before the given 1-based column, so with "10,20,30", AddColumnWidth(2, 15) gives
    ''' "10,15,20,30". Positions outside 1 to the current count are ignored, so appending at the end
    ''' needs the one-argument overload. With no widths yet, Split throws, and the exception is
    ''' logged while _widths stays unchanged.
    ''' </summary>
    Public Sub AddColumnWidth(ColumnNumber As Integer, Value As Integer)

        Try
            Dim w() As String = _widths.Split(",")
            Dim nw As New ArrayList
            ColumnNumber = ColumnNumber - 1
            If ColumnNumber >= 0 And ColumnNumber < w.Length Then
                For x1 As Integer = 0 To w.Length - 1
                    nw.Add(w(x1))
                Next
                nw.Insert(ColumnNumber, CStr(Value))
                w = CType(nw.ToArray(GetType(String)), String())
                _widths = String.Join(",", w)
            End If
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_AddColumnWidth - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' After EraseColumnWidths the text is empty, and splitting it yields one empty entry, so this
    ''' returns 1.
    ''' </summary>
    Public ReadOnly Property ColumnWidthsCount() As Integer
        Get
            If _widths Is Nothing Then Return 0
            Return _widths.Split(",").Length
        End Get
    End Property

    ''' <summary>
    ''' Replaces one entry in place: with "10,20,30", AmendColumnWidth(3, 25) gives "10,20,25";
    ''' out-of-range columns are ignored.
    ''' </summary>
    Public Sub AmendColumnWidth(ColumnNumber As Integer, Value As Integer)

        Try
            Dim w() As String = _widths.Split(",")
            ColumnNumber = ColumnNumber - 1
            If ColumnNumber >= 0 And ColumnNumber < w.Length Then
                w.SetValue(CStr(Value), ColumnNumber)
                _widths = String.Join(",", w)
            End If
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_AmendColumnWidth - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' With "10,20,30", RemoveColumnWidth(1) gives "20,30"; removing the only entry leaves an empty
    ''' string, which isValid treats as no widths.
    ''' </summary>
    Public Sub RemoveColumnWidth(ColumnNumber As Integer)

        Try
            Dim w() As String = _widths.Split(",")
            Dim nw As New ArrayList
            ColumnNumber = ColumnNumber - 1
            If ColumnNumber >= 0 And ColumnNumber < w.Length Then
                For x1 As Integer = 0 To w.Length - 1
                    nw.Add(w(x1))
                Next
                nw.RemoveAt(ColumnNumber)
                w = CType(nw.ToArray(GetType(String)), String())
                _widths = String.Join(",", w)
            End If
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_RemoveColumnWidth - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sets an empty string rather than Nothing; isValid treats both the same way for fixed-width
    ''' files.
    ''' </summary>
    Public Sub EraseColumnWidths()

        Try
            _widths = String.Empty
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_EraseColumnWidths - Error: " & ex.Message)
        End Try

    End Sub

    Public Sub RegisterGUID(mailListGuid As Guid)
        Try
            _dmGuid = mailListGuid
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_RegisterGUID - Error: " & ex.Message)
        End Try
    End Sub

    Public ReadOnly Property guid() As Guid
        Get
            Return _dmGuid
        End Get
    End Property

    Public ReadOnly Property FileName() As String
        Get
            Return _fileName
        End Get
    End Property

    Public Function ReadFileData() As Byte()
        Return OpenFileAsByteArray(_filePath)
    End Function

    ''' <summary>
    ''' Follows the same rules as Template's reader but inside a Try, so any exception is logged and
    ''' Nothing is returned.
    ''' </summary>
    Private Function OpenFileAsByteArray(ByVal FilePath As String) As Byte()

        Dim rtnByte As Byte() = Nothing
        Try

            If _fileUtil IsNot Nothing Then
                ' If a local file does not exist, Nothing is returned and nothing is read.
                If _serverSide OrElse _fileUtil.FileExists(FilePath) Then
                    Return _fileUtil.ReadFile(FilePath, _serverSide)
                Else
                    Return rtnByte
                End If
            Else
                Return rtnByte
            End If

        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_OpenFileAsByteArray - Error: " & ex.Message)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' The raw comma list, or Nothing when no width has been added.
    ''' </summary>
    Public ReadOnly Property FixWidthColWidths() As String
        Get
            Return _widths
        End Get
    End Property

    ''' <summary>
    ''' Uses DocMailParameters' default property, so a TAB list reports "Tab separated" and a fixed
    ''' list "Fixed width".
    ''' </summary>
    Public ReadOnly Property DataType As String
        Get
            Return _params.MailingListFormatString(_fileFrmt)
        End Get
    End Property

    ''' <summary>
    ''' Checks existence first and then only the setting that applies to the chosen format. _error
    ''' is written only on failure and never cleared, so ValidationError can still hold the message
    ''' from an earlier failed check.
    ''' </summary>
    Public ReadOnly Property isValid As Boolean
        Get
            Try
                Dim rtn As Boolean = True
                ' Existence is tested with System.IO.File.Exists on the given path, only for a
                ' local list; a server list is read from the server.
                If _serverSide OrElse _fileUtil.FileExists(_filePath) Then
                    Select Case _fileFrmt
                        Case DocMailParameters.MailingListFormats.Excel
                            If Me.ExcelSheetNumber < 0 Then
                                _error = "For Excel type files you must specify sheet number"
                                Return False
                            Else
                                Return rtn
                            End If
                        Case DocMailParameters.MailingListFormats.Delimited
                            If Me.Delimiter.Length <> 1 Then
                                _error = "For delimited files you  must specify a valid delimiter character"
                                Return False
                            Else
                                Return rtn
                            End If
                        Case DocMailParameters.MailingListFormats.Fixed
                            ' If() turns Nothing into an empty string, so both an unset list and
                            ' an erased list become a single empty entry, which is the case tested
                            ' next; "10" alone passes.
                            Dim w() As String = If(_widths, String.Empty).Split(",")
                            If w.Length = 1 AndAlso w(0) = String.Empty Then
                                _error = "For fixed width files you must specify a column mapping list"
                                Return False
                            Else
                                Return True
                            End If
                        ' CSV and TAB lists need no extra setting beyond the file existing.
                        Case Else
                            Return rtn
                    End Select
                Else
                    _error = "Mailing list source file does not exist"
                    Return False
                End If
            Catch ex As Exception
                frmDmsBase.LogError("DmsDocMail_isValid - Error: " & ex.Message)
                Return False
            End Try
        End Get
    End Property


    Public ReadOnly Property ValidationError As String
        Get
            Return _error
        End Get
    End Property

End Class

''' <summary>
''' Wraps path and file operations from System.IO; most members record an exception message in
''' _error and return an empty value instead of throwing, while GetDummyImage rethrows.
''' </summary>
Public Class FileUtility
    Private _error As String

    ''' <summary>
    ''' For example "C:\lists\a.csv" gives "a.csv"; if GetFileName throws, an empty string is
    ''' returned.
    ''' </summary>
    Public Function FileNameFromPath(FilePath As String) As String

        Try
            Return System.IO.Path.GetFileName(FilePath)
        Catch ex As Exception
            _error = ex.Message
            Return String.Empty
        End Try

    End Function

    Public Function FolderNameFromPath(FilePath As String) As String

        Try
            Return System.IO.Path.GetDirectoryName(FilePath)
        Catch ex As Exception
            _error = ex.Message
            Return String.Empty
        End Try

    End Function

    ''' <summary>
    ''' Reads defaultDoc.png from the server forms folder through clsDmsData. Non-empty data is
    ''' written to the executable's folder and loaded from there; an empty or missing result falls
    ''' back to a local copy if one exists, and otherwise Nothing is returned.
    ''' </summary>
    Public Function GetDummyImage() As Image
        Dim _svr As New clsDmsData
        Dim defaultFile As String = System.IO.Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.ServerFormsDirectory, "defaultDoc.png")
        Dim localfile As String = System.IO.Path.GetDirectoryName(Application.ExecutablePath) & "\defaultDoc.png"
        Dim fileBuffer() As Byte
        Dim img As Image = Nothing

        Try
            fileBuffer = _svr.ReadFile(defaultFile)
            If fileBuffer IsNot Nothing Then
                If fileBuffer.Length = 0 Then

                    If IO.File.Exists(localfile) Then
                        img = Image.FromFile(localfile)
                    End If
                Else
                    ' FileMode.Create overwrites any earlier local copy, so the server version
                    ' replaces it each time data comes back.
                    Dim fs As New IO.FileStream(localfile, IO.FileMode.Create, IO.FileAccess.ReadWrite)
                    fs.Write(fileBuffer, 0, fileBuffer.Length)
                    fs.Close()
                    ' Image.FromFile keeps the file open until the returned Image is disposed.
                    img = Image.FromFile(localfile)
                End If
            ElseIf IO.File.Exists(localfile) Then
                img = Image.FromFile(localfile)
            End If
        Catch ex As Exception
            Throw
        End Try
        _svr = Nothing
        Return img

    End Function

    ''' <summary>
    ''' A server path is handed to clsDmsData.ReadFile; a local path is read into a buffer sized to
    ''' the file's length. Any failure is recorded in _error and Nothing is returned.
    ''' </summary>
    Public Function ReadFile(ByVal FilePath As String, Optional ByVal FromServer As Boolean = False) As Byte()

        Dim fileStream As System.IO.FileStream
        Dim fSteam As Byte() = Nothing
        If FromServer Then
            Try
                Dim _svr As New clsDmsData
                fSteam = _svr.ReadFile(FilePath)
            Catch ex As Exception
                _error = ex.Message
            End Try
        Else
            Try
                ' FileShare.ReadWrite lets the file be opened even while another process has it
                ' open for writing.
                fileStream = System.IO.File.Open(FilePath, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
                Dim filesize As Integer = fileStream.Length
                ' The upper bound is filesize - 1, so the array holds exactly filesize bytes, and
                ' an empty file gives a zero-length array.
                Dim buffer(filesize - 1) As Byte
                fileStream.Read(buffer, 0, filesize)
                fileStream.Close()
                Return buffer
            Catch ex2 As System.IO.FileNotFoundException
                _error = "Invalid filepath: " & FilePath
            Catch ex As Exception
                _error = ex.Message
            End Try
        End If

        Return fSteam

    End Function

    ''' <summary>
    ''' File.Exists returns False for Nothing, empty or inaccessible paths instead of throwing.
    ''' </summary>
    Public Function FileExists(FilePath As String) As Boolean

        Try
            Return System.IO.File.Exists(FilePath)
        Catch ex As Exception
            _error = ex.Message
            Return False
        End Try

    End Function

    Public Sub SaveFromByteArray(FileData As Byte(), FilePath As String)

        Try
            ' FileMode.CreateNew fails when the file already exists, and that exception is logged,
            ' so an existing file is never overwritten here.
            Dim fs As New IO.FileStream(FilePath, IO.FileMode.CreateNew, IO.FileAccess.ReadWrite)
            fs.Write(FileData, 0, FileData.Length)
            fs.Close()
        Catch ex As Exception
            frmDmsBase.LogError("DmsDocMail_SaveFromByteArray - Error: " & ex.Message)
        End Try

    End Sub
End Class

''' <summary>
''' Holds a mailing's order status, pricing, despatch details and address and envelope counts as
''' public fields.
''' </summary>
Public Class MailingDetails
    Public OrderRef As String
    Public MailingName As String
    Public ProductType As DocMailParameters.DocumentFormat
    Public Created As Date
    Public StatusCode As String
    Public HasPaid As Boolean
    Public PriceIncVAT As Boolean
    Public PriceExVAT As Boolean
    Public VATRate As Double
    Public VAT As Double
    Public EstimatedDelivery As Date
    Public IsDuplex As Boolean
    Public IsColour As Boolean
    Public DespatchType As String
    Public DespatchDate As Date
    Public SubmittedForPinting As Boolean
    Public TemplateCount As Integer
    Public InsertCount As Integer
    Public MailingListAddressCount As Integer
    Public MailingListBadAddressCount As Integer
    Public MailingListCheapestPostalRateAddressCount As Integer
    Public MailingListCanCorrectAddressCount As Integer
    Public MailingListCorrectedAddressCount As Integer
    Public MailingListGoodAddressCount As Integer
    Public MailingListNotValidatedAddressCount As Integer
    Public MailingListWesternEuropeCount As Integer
    Public MailingListRestOfTheWorldCount As Integer
    Public MailingListSurchargePostage As Double
    Public MailinglistMissingFieldTotalAddressCount As Integer
    Public C4EnvelopeCount As Integer = 0
    Public C5EnvelopeCount As Integer
    Public StandardClassPostageAddressCount As Integer
    Public SurchargeStandardPostageAddressCount As Integer
    Public FirstClassPostageAddressCount As Integer
    Public OverseasPostageAddressCount As Integer

    Public Sub New(dHt As Hashtable)

    End Sub
End Class
