' Binds one field of a clsDmsData record to a DevExpress text editor for tablet use, converting
' between the stored form and what the user sees. Reading Text fetches the field with get_data and
' formats it by the chosen DataType: multiline separators, case, currency in hundredths, time, and
' nominal codes with a looked-up description. Writing Text runs the reverse conversion or
' validation and then calls set_data and raises DmsUpdated. Focus events (Leave, LostFocus,
' Validating, Validated) funnel into updateData, and the data object's RefreshData event reloads
' the editor through Refresh. Temporary records named "int*tmpnomcode*", "int*tmpbranch*" and
' "int*tmpdepartment*" plus the control's Name are cached on the shared data object between calls.
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports EASendMail

''' <summary>
''' TextBox1 is the only editor, and every public property either forwards to it or to the field
''' addressed by RecordName with the Amc, Vmc and Svmc positions.
''' </summary>
Public Class DmsTextBoxMultilineTablet
    Inherits UserControl
    Implements IDmsControl


#Region "Solrifen Control properties"


    ''' <summary>
    ''' Members without explicit values count on from the previous one, so Time is 3, NominalCode 4,
    ''' Numeric 5, Text_Uppercase 6, Text_ProperCase 8 and Text_Title 15; changing the order
    ''' renumbers any value saved as a number.
    ''' </summary>
    Public Enum DataType
        Text
        Currency
        ''' <summary>
        ''' Setting 3 here leaves no member with value 2.
        ''' </summary>
        Time = 3
        NominalCode
        Numeric
        Text_Uppercase
        ''' <summary>
        ''' Setting 8 here leaves no member with value 7, and the four nominal code kinds that
        ''' follow take 9 to 12.
        ''' </summary>
        Text_ProperCase = 8
        NominalCodeComplete
        NominalCodeViewOnly
        NominalCodeAllowCrossCompany
        NominalCodeCompleteAllowCrossCompany
        MobileNumber
        EmailAddress
        Text_Title
        ' Other names the designer files use for these values (aliases).
        Alphanumeric = Text
        Full = Text
        Standard = Text
        ''' <summary>
        ''' Because an alias shares its target's value, a control set to TextOrNumber behaves
        ''' exactly like Numeric, and Alphanumeric, Full, Standard and String behave like Text.
        ''' </summary>
        TextOrNumber = Numeric
        [String] = Text
    End Enum

    Dim m_SolrifenRecordName As String
    ''' <summary>
    ''' m_Amc, m_Vmc and m_Svmc are the three positions passed with the record name to every
    ''' get_data and set_data call on the bound field.
    ''' </summary>
    Dim m_Amc As Integer
    Dim m_Vmc As Integer
    Dim m_Svmc As Integer
    Dim m_SolrifenDataType As DataType
    ''' <summary>
    ''' Declared WithEvents so m_SolrifenControl_RefreshData can handle the data object's
    ''' RefreshData event.
    ''' </summary>
    Private WithEvents m_SolrifenControl As clsDmsData
    Dim _dmsuser As UserDetails
    ''' <summary>
    ''' Only the three plain text types convert line breaks, and only when this is True; it also
    ''' makes the editor take over the form's Enter key while focused.
    ''' </summary>
    Dim m_Multiline As Boolean = False
    Dim m_Enabled As Boolean = True
    Dim m_Visible As Boolean = True

    ''' <summary>
    ''' Raised from the Text setter after set_data succeeds, never when validation exits early or an
    ''' exception is swallowed.
    ''' </summary>
    Public Event DmsUpdated()

#End Region


#Region "Base Control properties"

#Region "Set/Get Properties"
    Dim m_IsSage As Boolean = False
    ''' <summary>
    ''' Chooses which column layout ValidateNomCode writes after the first five nominal code parts.
    ''' </summary>
    Public Property IsSage As Boolean
        Get
            Return m_IsSage
        End Get
        Set(value As Boolean)
            m_IsSage = value
        End Set
    End Property

    ''' <summary>
    ''' Creates an empty UserDetails on first read, so licence, company and branch checks never meet
    ''' Nothing, though an unset user has only default values.
    ''' </summary>
    Private Property localSolrifenUser As UserDetails
        Get
            If IsNothing(_dmsuser) Then _dmsuser = New UserDetails
            Return _dmsuser
        End Get
        Set(value As UserDetails)
            _dmsuser = value
        End Set
    End Property

    Dim _MultiLineSeperator As String
    ''' <summary>
    ''' An unset or empty separator falls back to clsDmsData.SVM, so multiline text splits on
    ''' sub-values unless told otherwise.
    ''' </summary>
    Public Property MultiLineSeperator As String
        Get
            If _MultiLineSeperator = "" Then
                Return clsDmsData.SVM
            Else
                Return _MultiLineSeperator
            End If
        End Get
        Set(value As String)
            ' The names "VM", "SVM" and "AM" are turned into the matching clsDmsData delimiter
            ' constants; any other string is kept literally as the separator.
            If value = "VM" Then value = clsDmsData.VM
            If value = "SVM" Then value = clsDmsData.SVM
            If value = "AM" Then value = clsDmsData.AM
            _MultiLineSeperator = value
        End Set
    End Property


    ''' <summary>
    ''' Keeps its own flag in step with the base control and the inner editor, and resizes the
    ''' editor whenever the control is shown so it fills any size set while hidden.
    ''' </summary>
    Public Property Visible As Boolean
        Get
            Return m_Visible
        End Get
        Set(value As Boolean)
            m_Visible = value
            MyBase.Visible = value
            If value = True Then
                TextBox1.Visible = True
                Me.resizeboxes()
            Else
                TextBox1.Visible = False
            End If
        End Set
    End Property
    ''' <summary>
    ''' Disabling makes the editor read-only and drops it from the tab order instead of greying it
    ''' out, so text stays selectable; the getter returns the stored flag, not the base Enabled.
    ''' </summary>
    Public Overloads Property Enabled() As Boolean
        Get
            Return m_Enabled
        End Get
        Set(ByVal Value As Boolean)
            m_Enabled = Value
            If m_Enabled = False Then
                TextBox1.ReadOnly = True
                TextBox1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                TextBox1.TabStop = False
            Else
                TextBox1.ReadOnly = False
                TextBox1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                TextBox1.TabStop = True
            End If
            Me.resizeboxes()
        End Set
    End Property

    ''' <summary>
    ''' Changing the type resizes the editor but does not reload its text; Refresh must run for the
    ''' new formatting to show.
    ''' </summary>
    Public Property Type() As DataType
        Get
            Return m_SolrifenDataType
        End Get
        Set(Value As DataType)
            m_SolrifenDataType = Value
            Me.resizeboxes()
        End Set
    End Property

    Public Property MultiLine() As Boolean
        Get
            Return m_Multiline
        End Get
        Set(ByVal Value As Boolean)
            m_Multiline = Value
        End Set
    End Property

    Public Property RecordName() As String
        Get
            Return m_SolrifenRecordName
        End Get
        Set(value As String)
            m_SolrifenRecordName = value
        End Set
    End Property
    Public Property Amc() As Integer
        Get
            Return m_Amc
        End Get
        Set(ByVal Value As Integer)
            m_Amc = Value
        End Set
    End Property
    Public Property Vmc() As Integer
        Get
            Return m_Vmc
        End Get
        Set(ByVal Value As Integer)
            m_Vmc = Value
        End Set
    End Property
    Public Property Svmc() As Integer
        Get
            Return m_Svmc
        End Get
        Set(ByVal Value As Integer)
            m_Svmc = Value
        End Set
    End Property


    ''' <summary>
    ''' Hidden from the designer because the data object is assigned at run time; assigning Nothing
    ''' is ignored, so once set the binding can only be replaced.
    ''' </summary>
    <Browsable(False)> Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return m_SolrifenControl
        End Get
        Set(value As clsDmsData)
            If Not IsNothing(value) Then m_SolrifenControl = value
        End Set
    End Property

    ''' <summary>
    ''' Reading goes to the data object every time rather than to the editor, so this is the
    ''' converted stored value, which updateData compares with what the user typed.
    ''' </summary>
    Public Overrides Property [Text]() As String
        Get
            ' In the designer it shows the binding, for example "CUSTOMER(1,2,0)", since no data
            ' object exists there.
            If Me.DesignMode Then
                Return m_SolrifenRecordName & "(" & m_Amc & "," & m_Vmc & "," & m_Svmc & ")"
            ElseIf IsNothing(m_SolrifenControl) Then
                Return String.Empty
            Else
                Try
                    Dim lBuffer As String
                    ' Every branch below works on this raw stored string; any exception outside
                    ' the inner handlers makes the getter return an empty string.
                    lBuffer = m_SolrifenControl.get_data(m_SolrifenRecordName, m_Amc, m_Vmc, m_Svmc)
                    Select Case m_SolrifenDataType
                        Case DataType.Text
                            If MultiLine Then
                                Try
                                    ' Stored sub-value separators become Windows line breaks for
                                    ' display, and the setter does the reverse.
                                    lBuffer = lBuffer.Replace(MultiLineSeperator, vbCrLf)
                                Catch ex As Exception
                                    'Must Not be MultiLine
                                End Try
                            End If
                        Case DataType.Text_Uppercase
                            If MultiLine Then
                                Try
                                    lBuffer = lBuffer.Replace(MultiLineSeperator, vbCrLf)
                                Catch ex As Exception
                                    'Must Not be MultiLine
                                End Try
                            End If
                            ' Case is changed after the line break conversion, so only the text
                            ' changes, not the separator.
                            lBuffer = lBuffer.ToUpper
                        Case DataType.Text_ProperCase
                            If MultiLine Then
                                Try
                                    lBuffer = lBuffer.Replace(MultiLineSeperator, vbCrLf)
                                Catch ex As Exception
                                    'Must not be multilne
                                End Try
                            End If
                            ' StrConv with vbProperCase capitalises the first letter of each word
                            ' and lowercases the rest.
                            lBuffer = StrConv(lBuffer, vbProperCase)
                        Case DataType.Currency
                            Try
                                ' The store holds hundredths: "1250" shows as "12.50"; an empty
                                ' value stays empty and one that fails CInt shows "0.00".
                                If lBuffer <> "" Then lBuffer = Format(CInt(lBuffer) / 100, "######0.00")
                            Catch
                                lBuffer = "0.00"
                            End Try
                        Case DataType.Time
                            ' Oconv with "MT" turns the stored time into display form, the inverse
                            ' of the Iconv call in the setter.
                            lBuffer = m_SolrifenControl.Oconv(lBuffer, "MT")
                        Case DataType.NominalCode, DataType.NominalCodeAllowCrossCompany
                            If lBuffer <> "" Then
                                Try
                                    Dim lNomCodes() As String = lBuffer.Split(".")
                                    lBuffer = lNomCodes(1) & "." & lNomCodes(2) & "." & lNomCodes(3) & "." & lNomCodes(4)
                                    ' The description record is loaded only when no record by that
                                    ' name exists yet, so it reuses whatever ValidateNomCode or an
                                    ' earlier read last left under this control's name.
                                    If Not m_SolrifenControl.RecordExists("int*tmpnomcode*" & Me.Name) Then
                                        m_SolrifenControl.createrecord("int*tmpnomcode*" & Me.Name, "NOMINAL.CODE", lNomCodes(3), clsDmsData.ReadAction.ReadRecord)
                                    End If
                                    lBuffer &= " (" & m_SolrifenControl.get_data("int*tmpnomcode*" & Me.Name, 1, 0, 0) & ")"
                                Catch ex As Exception
                                    lBuffer = ""
                                End Try
                            End If
                        Case DataType.NominalCodeViewOnly
                            If lBuffer <> "" Then
                                Try
                                    Dim lNomCodes() As String = lBuffer.Split(".")
                                    lBuffer = lNomCodes(1) & "." & lNomCodes(2) & "." & lNomCodes(3) & "." & lNomCodes(4)
                                    ' The non-Sage layout written by ValidateNomCode pads columns
                                    ' 7 to 9 with zeros, so the optional parts are read from 5, 6,
                                    ' 10, 11 and 12; a missing one shows as ".0".
                                    If lNomCodes.GetLength(0) > 5 Then
                                        Try
                                            lBuffer &= "." & lNomCodes(5)
                                        Catch ex As Exception
                                            lBuffer &= ".0"
                                        End Try
                                        Try
                                            lBuffer &= "." & lNomCodes(6)
                                        Catch ex As Exception
                                            lBuffer &= ".0"
                                        End Try
                                        Try
                                            lBuffer &= "." & lNomCodes(10)
                                        Catch ex As Exception
                                            lBuffer &= ".0"
                                        End Try
                                        Try
                                            lBuffer &= "." & lNomCodes(11)
                                        Catch ex As Exception
                                            lBuffer &= ".0"
                                        End Try
                                        Try
                                            lBuffer &= "." & lNomCodes(12)
                                        Catch ex As Exception
                                            lBuffer &= ".0"
                                        End Try
                                    End If
                                    If Not m_SolrifenControl.RecordExists("int*tmpnomcode*" & Me.Name) Then
                                        m_SolrifenControl.createrecord("int*tmpnomcode*" & Me.Name, "NOMINAL.CODE", lNomCodes(3), clsDmsData.ReadAction.ReadRecord)
                                    End If
                                    lBuffer &= " (" & m_SolrifenControl.get_data("int*tmpnomcode*" & Me.Name, 1, 0, 0) & ")"
                                Catch ex As Exception
                                    lBuffer = ""
                                End Try
                            End If
                        Case DataType.NominalCodeComplete, DataType.NominalCodeCompleteAllowCrossCompany
                            If lBuffer <> "" Then
                                Try
                                    Dim lNomCodes() As String = lBuffer.Split(".")
                                    lBuffer = lNomCodes(1) & "." & lNomCodes(2) & "." & lNomCodes(3) & "." & lNomCodes(4)
                                    If lNomCodes.GetLength(0) > 5 Then
                                        Try
                                            lBuffer &= "." & lNomCodes(5)
                                        Catch ex As Exception
                                            lBuffer &= ".0"
                                        End Try
                                        Try
                                            lBuffer &= "." & lNomCodes(6)
                                        Catch ex As Exception
                                            lBuffer &= ".0"
                                        End Try
                                        Try
                                            lBuffer &= "." & lNomCodes(10)
                                        Catch ex As Exception
                                            lBuffer &= ".0"
                                        End Try
                                        Try
                                            lBuffer &= "." & lNomCodes(11)
                                        Catch ex As Exception
                                            lBuffer &= ".0"
                                        End Try
                                        Try
                                            lBuffer &= "." & lNomCodes(12)
                                        Catch ex As Exception
                                            lBuffer &= ".0"
                                        End Try
                                    End If
                                    If Not m_SolrifenControl.RecordExists("int*tmpnomcode*" & Me.Name) Then
                                        m_SolrifenControl.createrecord("int*tmpnomcode*" & Me.Name, "NOMINAL.CODE", lNomCodes(3), clsDmsData.ReadAction.ReadRecord)
                                    End If
                                    lBuffer &= " (" & m_SolrifenControl.get_data("int*tmpnomcode*" & Me.Name, 1, 0, 0) & ")"
                                Catch ex As Exception
                                    lBuffer = ""
                                End Try
                            End If
                        Case DataType.Numeric
                            Try
                                ' Reads the field again and shows it as a whole number; an empty
                                ' or non-numeric value makes CInt throw, and the box shows empty.
                                lBuffer = CInt(m_SolrifenControl.get_data(m_SolrifenRecordName, m_Amc, m_Vmc, m_Svmc)).ToString
                            Catch
                                lBuffer = String.Empty
                            End Try
                    End Select
                    Return lBuffer
                Catch
                    Return String.Empty
                End Try
            End If
        End Get
        Set(ByVal value As String)
            ' Any failure below ends the setter silently, with nothing written and no
            ' SolrifenUpdated raised.
            Try
                ' The value is converted or checked by type first; a branch that uses Exit
                ' Property writes nothing and raises no event.
                Select Case m_SolrifenDataType
                    Case DataType.Text
                        If MultiLine Then
                            Try
                                value = value.Replace(vbCrLf, MultiLineSeperator)
                            Catch
                                'Must not be Multiline
                            End Try
                        End If
                    Case DataType.Text_Uppercase
                        If MultiLine Then
                            Try
                                value = value.Replace(vbCrLf, MultiLineSeperator)
                            Catch
                                'Must not be Multiline
                            End Try
                        End If
                        value = StrConv(value, vbUpperCase)
                    Case DataType.Text_ProperCase
                        If MultiLine Then
                            Try
                                value = value.Replace(vbCrLf, MultiLineSeperator)
                            Catch
                                'Must not be Multiline
                            End Try
                        End If
                        value = StrConv(value, vbProperCase)
                    Case DataType.Currency
                        If value <> "" Then
                            If IsNumeric(value) Then
                                ' "12.5" is stored as 1250, the hundredths that the getter divides
                                ' back down.
                                value = CDbl(value) * 100
                            Else
                                ' Non-numeric input is rejected by reloading the box from the
                                ' stored value, or clearing it if the field is empty, then
                                ' selecting it and returning focus so the user retypes.
                                If m_SolrifenControl.get_data(m_SolrifenRecordName, m_Amc, m_Vmc, m_Svmc) = "" Then
                                    TextBox1.Text = ""
                                Else
                                    TextBox1.Text = m_SolrifenControl.get_datamr2(m_SolrifenRecordName, m_Amc, m_Vmc, m_Svmc)
                                End If

                                TextBox1.SelectAll()
                                TextBox1.Focus()
                                Exit Property
                            End If
                        End If

                    Case DataType.Time
                        ' "9.30" becomes "9:30"; input that starts with a colon gets ":00"
                        ' appended before Iconv parses it.
                        value = value.Replace(".", ":")
                        If value.IndexOf(":") = 0 Then value &= ":00"
                        value = m_SolrifenControl.Iconv(value, "MT")
                    Case DataType.NominalCode, DataType.NominalCodeAllowCrossCompany
                        ' NoEvents is raised for the validation lookups and cleared on both the
                        ' failure and success paths, so it is never left set.
                        m_SolrifenControl.NoEvents = True
                        If ValidateNomCode(value) = False Then
                            m_SolrifenControl.NoEvents = False
                            Exit Property
                        End If
                        m_SolrifenControl.NoEvents = False
                    Case DataType.NominalCodeViewOnly
                        m_SolrifenControl.NoEvents = True
                        If ValidateNomCode(value) = False Then
                            m_SolrifenControl.NoEvents = False
                            Exit Property
                        End If
                        m_SolrifenControl.NoEvents = False
                    Case DataType.NominalCodeComplete, DataType.NominalCodeCompleteAllowCrossCompany
                        m_SolrifenControl.NoEvents = True
                        If ValidateNomCode(value) = False Then
                            m_SolrifenControl.NoEvents = False
                            Exit Property
                        End If
                        m_SolrifenControl.NoEvents = False
                    Case DataType.Numeric
                        ' Non-numeric input is stored as 0 instead of being rejected.
                        If Not IsNumeric(value) Then value = 0
                    Case DataType.MobileNumber
                        'Call mobile validation here
                        value = value.Replace(" ", "")
                        If Not IsNumeric(value) Then
                            value = ""
                        Else
                            ' The online check runs only with the licence, when no check is
                            ' already running, and when the host program WIN.MOBILE.VALIDATE
                            ' returns "1" in field 2 of the temporary record.
                            If localSolrifenUser.hasLicence("MobileValidation") = True Then
                                If MobileValidationProgress = False Then
                                    Cursor.Current = Cursors.WaitCursor
                                    ' field 1 is set to 0 before the record is passed to CallProg,
                                    ' and the returned record replaces it, so field 2 holds the
                                    ' program's answer.
                                    m_SolrifenControl.CreateRecordOnly("tmpMobileCheck")
                                    m_SolrifenControl.set_data("tmpMobileCheck", 1, 0, 0, 0)
                                    m_SolrifenControl.set_record("tmpMobileCheck", m_SolrifenControl.CallProg("WIN.MOBILE.VALIDATE", m_SolrifenControl.get_record("tmpMobileCheck")))
                                    If m_SolrifenControl.get_data("tmpMobileCheck", 2, 0, 0) = "1" Then
                                        ' The flag stops a second check from starting while this
                                        ' one waits on the web service, since several focus events
                                        ' call updateData.
                                        MobileValidationProgress = True
                                        Try
                                            Dim mobileValidate As New uk.co.data8.webservices.mobilevalidation.MobileValidation
                                            Dim returnedValue As uk.co.data8.webservices.mobilevalidation.MobileValidationOutput = mobileValidate.IsValid("user@company.example", "YOUR_DATA8_PASSWORD", value, Nothing)
                                            ' An invalid result only warns; the number is still
                                            ' stored below.
                                            If returnedValue.Result = uk.co.data8.webservices.mobilevalidation.MobileValidationStatus.Invalid Then MsgBox("Mobile No " & value & " is possibly invalid", MsgBoxStyle.Exclamation, "Mobile No Invalid")
                                        Catch
                                            ' A service that can't be reached leaves the number
                                            ' unchecked, and it is still saved below.
                                        End Try
                                        MobileValidationProgress = False
                                        Cursor.Current = Cursors.Default
                                    End If
                                End If

                            End If
                        End If

                    Case DataType.EmailAddress
                        ' The in-progress flag keeps a check from starting while another is
                        ' running, and an empty address skips the check and is stored as is.
                        If Not _EmailAddressValidationinProgress And value <> "" Then
                            _EmailAddressValidationinProgress = True
                            If localSolrifenUser.hasLicence("MobileValidation") = True Then
                                Cursor.Current = Cursors.WaitCursor
                                Dim vSmtpMail = New SmtpMail("YOUR_EASENDMAIL_LICENSE_KEY")
                                Dim vSmtpClient = New SmtpClient()
                                vSmtpMail.From.Address = "support@company.example"
                                Dim recipient As EASendMail.MailAddress = New EASendMail.MailAddress("test", value)
                                vSmtpMail.To.Add(recipient)
                                Dim vSmtpServer = New SmtpServer("")
                                Try
                                    Console.WriteLine("start to test email address ...")
                                    ' A failed recipient test only shows a warning; the address is
                                    ' written below either way.
                                    vSmtpClient.TestRecipients(vSmtpServer, vSmtpMail)
                                    Console.WriteLine("email address was verified!")
                                Catch ep As Exception
                                    Console.WriteLine("failed to test email address with the following error:")
                                    MsgBox("Email Address " & value & " is possibly invalid", MsgBoxStyle.Exclamation, "Email Address Invalid")
                                End Try
                            End If
                            Cursor.Current = Cursors.Default
                            _EmailAddressValidationinProgress = False
                        End If
                    Case DataType.Text_Title
                        ' Lowercasing first means only the regular expression decides capitals, so
                        ' "JOHN" becomes "John".
                        Dim lValue As String = value.ToLower
                        ' Capitalises a letter at the start of each word, and the letter after a
                        ' leading "mc" or "mac": "john mcdonald" becomes "John McDonald" and
                        ' "o'neil" becomes "O'Neil".
                        Dim capitalCaseRegEx As String = "(?<=\b(?:mc|mac)?)[a-zA-Z]"
                        value = Regex.Replace(lValue, capitalCaseRegEx, Function(m As Match) m.Value.ToUpper())
                End Select

                ' SolrifenUpdated is raised only after the value reaches the data object.
                m_SolrifenControl.set_data(m_SolrifenRecordName, m_Amc, m_Vmc, m_Svmc, value)
                RaiseEvent DmsUpdated()
            Catch ex As Exception

            End Try
        End Set
    End Property
    ''' <summary>
    ''' Checks a typed code in the form branch.department.type.code and, on success, rewrites the
    ''' ByRef argument into the stored form with the company number in front; on failure it returns
    ''' False and the setter writes nothing.
    ''' </summary>
    Private Function ValidateNomCode(ByRef NominalCode As String) As Boolean
        Dim lNominalCodeParts As String()
        Dim Str() As String

        ' An empty entry fails with no message, so clearing a nominal code field never writes.
        If NominalCode = "" Then Return False

        ' A code that starts with a dot has no branch, so it is rejected and blanked.
        If NominalCode.IndexOf(".") = 0 Then
            MsgBox("Error : Nominal code must be in the format branch.department.type.code", MsgBoxStyle.Exclamation)
            NominalCode = ""
            Me.Refresh()
            Return False
        End If

        ' The parts are kept here because NominalCode is reused next to build the result.
        lNominalCodeParts = NominalCode.Split(".")

        ' The result starts with the user's company number; checkBranch may replace it with the
        ' branch's own company for a cross-company posting.
        NominalCode = localSolrifenUser.CompanyNo

        ' Branch, department, type and code must all be given.
        If lNominalCodeParts.Length < 4 Then
            MsgBox("Error : Nominal code must be in the format branch.department.type.code", MsgBoxStyle.Exclamation)
            Me.Refresh()
            Return False
        End If

        'branch number
        If lNominalCodeParts(0) = "*" And m_SolrifenDataType = DataType.NominalCodeViewOnly Then
            'This is all branches - Nothing to check 
        Else '** Check Branch ***
            ' A branch written as a bracketed list such as "[1,2]" is split and each branch
            ' checked in turn; any failure rejects the whole code.
            If lNominalCodeParts(0).StartsWith("[") Then ' Break up array
                Str = lNominalCodeParts(0).Remove(0, 1).Substring(0, Len(lNominalCodeParts(0)) - 2).Split(",")
                For Each BranchNo As String In Str
                    If Not checkBranch(BranchNo, NominalCode) Then Return False
                Next
            Else
                If Not checkBranch(lNominalCodeParts(0), NominalCode) Then Return False
            End If
        End If

        ' Department "0" means all departments and needs no lookup; "*" is accepted only for the
        ' view-only type.
        If lNominalCodeParts(1) = "0" Then
            'this is all departments
        ElseIf lNominalCodeParts(1) = "*" And m_SolrifenDataType = DataType.NominalCodeViewOnly Then
            'This is all departments - Nothing to check 
        Else '** Check Department ***
            ' The department table is read once per control name and then reused for every later
            ' check.
            If Not m_SolrifenControl.RecordExists("int*tmpdepartment*" & Me.Name) Then
                m_SolrifenControl.createrecord("int*tmpdepartment*" & Me.Name, "PROFILE.TABLES", "NOMINAL.DEPARTMENTS", clsDmsData.ReadAction.ReadRecord)
            End If
            If lNominalCodeParts(1).StartsWith("[") Then ' Break up array
                Str = lNominalCodeParts(0).Remove(0, 1).Substring(0, Len(lNominalCodeParts(1)) - 2).Split(",")
                For Each Department As String In Str
                    If m_SolrifenControl.locate("int*tmpdepartment*" & Me.Name, Department, 2, 0) = 0 Then
                        MsgBox("Error : Invalid Department code", MsgBoxStyle.Exclamation)
                        Return False
                    End If
                Next
            End If
            ' locate returning 0 means the department was not found in field 2 of the table.
            If m_SolrifenControl.locate("int*tmpdepartment*" & Me.Name, lNominalCodeParts(1), 2, 0) = 0 Then
                MsgBox("Error : Invalid Department code", MsgBoxStyle.Exclamation)
                Return False
            End If
        End If

        'nominal code type and code
        If lNominalCodeParts(2) = "*" And m_SolrifenDataType = DataType.NominalCodeViewOnly Then
            'This is all types - Nothing to check 
        Else '** Check Nominal Code ***
            If lNominalCodeParts(2).StartsWith("[") Then ' Break up array
                Str = lNominalCodeParts(0).Remove(0, 1).Substring(0, Len(lNominalCodeParts(2)) - 2).Split(",")
                For Each Nomcode As String In Str
                    m_SolrifenControl.createrecord("int*tmpnomcode*" & Me.Name, "NOMINAL.CODE", Nomcode, clsDmsData.ReadAction.ReadRecord)
                    If m_SolrifenControl.locate("int*tmpnomcode*" & Me.Name, lNominalCodeParts(2), 2, 0) = 0 Then
                        MsgBox("Error: Invalid Nominal Type or code", MsgBoxStyle.Exclamation)
                        Return False
                    End If
                Next
            Else
                ' The code's own NOMINAL.CODE record is reloaded on every check, and its field 2
                ' must contain the entered type.
                m_SolrifenControl.createrecord("int*tmpnomcode*" & Me.Name, "NOMINAL.CODE", lNominalCodeParts(3), clsDmsData.ReadAction.ReadRecord)
                If m_SolrifenControl.locate("int*tmpnomcode*" & Me.Name, lNominalCodeParts(2), 2, 0) = 0 Then
                    MsgBox("Error: Invalid Nominal Type or code", MsgBoxStyle.Exclamation)
                    Return False
                End If
            End If
        End If

        'Check Authority if Ness
        Try
            ' Codes below 100 that are not listed in NOMINAL.CONTROLS.ALLOWED need the authority
            ' number from field 14 of AUTHORITY.NUMBERS, unless that field is empty or the type is
            ' view-only.
            If m_SolrifenDataType <> DataType.NominalCodeViewOnly Then
                ' A non-numeric code part makes CInt throw, which the Catch below absorbs, so the
                ' authority check is skipped and the code is accepted.
                If CInt(lNominalCodeParts(3)) < 100 Then
                    m_SolrifenControl.createrecord("Allowed", "PARAMETERS", "NOMINAL.CONTROLS.ALLOWED", clsDmsData.ReadAction.ReadRecord)
                    If m_SolrifenControl.locate("Allowed", lNominalCodeParts(3), 1, 0) = 0 Then
                        m_SolrifenControl.createrecord("Keywords", "PARAMETERS", "AUTHORITY.NUMBERS", clsDmsData.ReadAction.ReadRecord)
                        If Not m_SolrifenControl.get_data("Keywords", 14, 0, 0) = "" Then
                            ' The typed authority must equal the stored one exactly; a mismatch or
                            ' cancelled prompt rejects the code.
                            If Not m_SolrifenControl.InputBox("Authority (14)", "Controlled Nominal Code", True, "", False) = m_SolrifenControl.get_data("Keywords", 14, 0, 0) Then
                                MsgBox("Error: Invalid Authority Number!", MsgBoxStyle.Exclamation, "Nominal Code")
                                Return False
                            End If
                        End If
                    End If
                End If
            End If
        Catch
            'The code part is not a number.
        End Try

        NominalCode = NominalCode & "." & lNominalCodeParts(0) & "." & lNominalCodeParts(1) & "." & lNominalCodeParts(2) & "." & lNominalCodeParts(3)
        ' Both layouts add columns only when more than four parts were typed; a missing part
        ' throws an index error and is written as ".0".
        If m_IsSage = False Then
            '** If Sage Then phasing is not used.
            If lNominalCodeParts.GetLength(0) > 4 Then
                Try
                    NominalCode &= "." & lNominalCodeParts(4)
                Catch
                    NominalCode &= ".0"
                End Try
                Try
                    ' After the sixth part three zero columns are inserted, so parts 7 to 9 land
                    ' in stored columns 10 to 12; if part 6 is missing, ".0.0.0.0" keeps those
                    ' later columns in place.
                    NominalCode &= "." & lNominalCodeParts(5) & ".0.0.0"
                Catch
                    NominalCode &= ".0.0.0.0"
                End Try
                Try
                    NominalCode &= "." & lNominalCodeParts(6)
                Catch
                    NominalCode &= ".0"
                End Try
                Try
                    NominalCode &= "." & lNominalCodeParts(7)
                Catch
                    NominalCode &= ".0"
                End Try
                Try
                    NominalCode &= "." & lNominalCodeParts(8)
                Catch
                    NominalCode &= ".0"
                End Try
            End If
        Else
            '*** If it is Sage then We extend upto Column 9 only. Dont worry about currency beyond that
            If lNominalCodeParts.GetLength(0) > 4 Then
                ' For Sage the optional parts follow on with no padding, filling columns 5 to 9
                ' only.
                Try
                    NominalCode &= "." & lNominalCodeParts(4)
                Catch
                    NominalCode &= ".0"
                End Try
                Try
                    NominalCode &= "." & lNominalCodeParts(5)
                Catch
                    NominalCode &= ".0"
                End Try
                Try
                    NominalCode &= "." & lNominalCodeParts(6)
                Catch
                    NominalCode &= ".0"
                End Try
                Try
                    NominalCode &= "." & lNominalCodeParts(7)
                Catch
                    NominalCode &= ".0"
                End Try
                Try
                    NominalCode &= "." & lNominalCodeParts(8)
                Catch
                    NominalCode &= ".0"
                End Try
            End If

        End If
        Return True

    End Function

    ''' <summary>
    ''' Accepts branch "0", "*" or a branch of the user's company; another company's branch passes
    ''' only for the cross-company types, with staff rights and a Yes to the prompt, and then
    ''' NominalCode is set to that company's number.
    ''' </summary>
    Private Function checkBranch(BranchNo As String, ByRef NominalCode As String) As Boolean
        Try
            ' "0" and "*" mean all branches, so they skip the lookup and pass.
            If BranchNo <> "0" And BranchNo <> "*" Then
                ' BRANCHES.ALL is read once per control name and kept; branch n is looked up at
                ' field n + 1, whose value 2 holds its company number.
                If Not m_SolrifenControl.RecordExists("int*tmpbranch*" & Me.Name) Then
                    m_SolrifenControl.createrecord("int*tmpbranch*" & Me.Name, "PARAMETERS", "BRANCHES.ALL", clsDmsData.ReadAction.ReadRecord)
                End If

                '*** Check User has rights ***
                If Not m_SolrifenControl.get_data("int*tmpbranch*" & Me.Name, CInt(BranchNo) + 1, 2, 0) = localSolrifenUser.CompanyNo Then
                    ' A branch of another company is rejected at once unless the type is one of
                    ' the two AllowCrossCompany kinds.
                    If Not m_SolrifenDataType = DataType.NominalCodeAllowCrossCompany AndAlso Not m_SolrifenDataType = DataType.NominalCodeCompleteAllowCrossCompany Then
                        MsgBox("Error : Branch code is invalid", MsgBoxStyle.Exclamation)
                        Return False
                    End If
                End If
                If Not m_SolrifenControl.get_data("int*tmpbranch*" & Me.Name, CInt(BranchNo) + 1, 2, 0) = localSolrifenUser.CompanyNo Then
                    If m_SolrifenDataType = DataType.NominalCodeAllowCrossCompany AndAlso Not m_SolrifenDataType = DataType.NominalCodeCompleteAllowCrossCompany AndAlso Not m_SolrifenControl.get_data("int*tmpbranch*" & Me.Name, CInt(BranchNo) + 1, 3, 0) = m_SolrifenControl.get_data("int*tmpbranch*" & Me.Name, localSolrifenUser.BranchNo + 1, 3, 0) Then
                        MsgBox("Error : Branch code is invalid", MsgBoxStyle.Exclamation)
                        Return False
                    End If
                End If
                '*** if cross company ***
                If Not m_SolrifenControl.get_data("int*tmpbranch*" & Me.Name, CInt(BranchNo) + 1, 2, 0) = localSolrifenUser.CompanyNo Then
                    '*** Check user has cross company rights
                    If Not m_SolrifenControl.RecordExists("Staff") Then m_SolrifenControl.createrecord("Staff", "STAFF", localSolrifenUser.StaffNo, clsDmsData.ReadAction.ReadRecord)
                    ' The staff record must list the branch in field 12, value 1, for the user to
                    ' post across companies.
                    If m_SolrifenControl.locate("Staff", BranchNo, 12, 1) = 0 Then MsgBox("Error : Branch code is invalid", MsgBoxStyle.Exclamation) : Return False
                    '** Ask User is OK
                    If MsgBox("This is a cross company posting, Continue?", MsgBoxStyle.YesNo, "Cross Company Posting") = MsgBoxResult.No Then Return False
                    ' The posting is made under the branch's company, so the prefix begun in
                    ' ValidateNomCode is replaced here.
                    NominalCode = m_SolrifenControl.get_data("int*tmpbranch*" & Me.Name, CInt(BranchNo) + 1, 2, 0)
                End If
            End If
        Catch
            'just incase
            MsgBox("Error : Branch code is invalid", MsgBoxStyle.Exclamation)
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Pulls the converted stored value into the editor; it always returns Nothing and is called
    ''' whenever the data object raises RefreshData.
    ''' </summary>
    Public Overloads Function Refresh()
        Me.TextBox1.Text = Me.Text
        Return Nothing

    End Function
#End Region

    ''' <summary>
    ''' Keeps the editor in step when the data object reports that its data changed.
    ''' </summary>
    Private Sub m_SolrifenControl_RefreshData() Handles m_SolrifenControl.RefreshData
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Resizing the user control resizes the editor only while resizeok is True.
    ''' </summary>
    Private Sub mybase_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Resize
        If resizeok = True Then
            resizeboxes()
        End If
    End Sub
    ''' <summary>
    ''' Read by the Resize handler and set to True by updateData.
    ''' </summary>
    Dim resizeok As Boolean = True

    ''' <summary>
    ''' The editor always takes the control's full size; errors while sizing are ignored.
    ''' </summary>
    Private Sub resizeboxes()
        Try
            TextBox1.Size = Me.Size
        Catch

        End Try
    End Sub
#End Region

#Region "public Method/Events"
    Public Sub setMaxLenght(ByVal lenght As Integer)

    End Sub
#End Region

#Region "Private Methods"
    ''' <summary>
    ''' Writes only when the memo differs from the converted stored text, so leaving an unchanged
    ''' field runs no validation and raises no SolrifenUpdated. It is called from Leave, LostFocus,
    ''' Validating and Validated, so one exit can call it several times.
    ''' </summary>
    Private Sub updateData()
        If Me.Text <> TextBox1.Text Then
            Me.Text = TextBox1.Text
        End If
        resizeok = True
    End Sub
    ''' <summary>
    ''' Bindings attach to the inner editor rather than to this control.
    ''' </summary>
    Public ReadOnly Property DataBindings() As ControlBindingsCollection
        Get
            Return TextBox1.DataBindings
        End Get
    End Property

#End Region

#Region "Control Events"


    ''' <summary>
    ''' Each tap opens the Windows touch keyboard from its usual install path; if it cannot start
    ''' the tap does nothing more.
    ''' </summary>
    Private Sub TextBox1_Click(sender As Object, e As EventArgs) Handles TextBox1.Click
        Try
            System.Diagnostics.Process.Start(System.IO.Path.Combine("C:\Program Files\Common Files\Microsoft Shared\ink", "TabTip.exe"))
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Highlights the editor while it has focus when enabled; TextBox1_LostFocus resets it to
    ''' white.
    ''' </summary>
    Private Sub TextBox1_GotFocus(sender As Object, e As EventArgs) Handles TextBox1.GotFocus
        If Enabled = True Then TextBox1.BackColor = Color.LemonChiffon
    End Sub


    Private Sub SolrifenTextBox_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' Follows the parent's background so the control blends with its container.
    ''' </summary>
    Protected Overrides Sub OnParentBackColorChanged(e As EventArgs)
        BackColor = Parent.BackColor
    End Sub

    Private Sub SolrifenTextBox_LostFocus(sender As Object, e As EventArgs) Handles Me.LostFocus


    End Sub

    ''' <summary>
    ''' One of four events that call updateData; the comparison inside stops repeat writes when the
    ''' text is unchanged.
    ''' </summary>
    Private Sub SolrifenTextBox_Validated(sender As Object, e As EventArgs) Handles Me.Validated
        updateData()
    End Sub

    ''' <summary>
    ''' Font set on the control is passed to the editor, which is what actually draws the text.
    ''' </summary>
    Private Sub SolrifenTextBox_FontChanged(sender As Object, e As EventArgs) Handles Me.FontChanged
        TextBox1.Font = Me.Font
    End Sub


    ''' <summary>
    ''' Grows the control to the editor's height plus 10 when the editor is taller, so it is never
    ''' clipped.
    ''' </summary>
    Private Sub TextBox1_SizeChanged(sender As Object, e As EventArgs) Handles TextBox1.SizeChanged
        Try
            If Me.Height < TextBox1.Height Then Me.Height = TextBox1.Height + 10
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Leaving the editor commits the typed text through updateData.
    ''' </summary>
    Private Sub TextBox1_Leave(sender As Object, e As EventArgs) Handles TextBox1.Leave
        updateData()
    End Sub
    ''' <summary>
    ''' Set during mobile and email checks so a second call arriving while one is running skips the
    ''' check.
    ''' </summary>
    Dim MobileValidationProgress As Boolean = False
    Dim _EmailAddressValidationinProgress As Boolean = False
    ''' <summary>
    ''' The commit runs during validation, but the event is never cancelled, so focus always moves
    ''' on even when a value was rejected.
    ''' </summary>
    Private Sub TextBox1_Validating(sender As Object, e As CancelEventArgs) Handles TextBox1.Validating
        updateData()
    End Sub

    ''' <summary>
    ''' Leaving the whole control commits too, covering focus that moves away without the editor's
    ''' Leave.
    ''' </summary>
    Private Sub SolrifenTextBox_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        updateData()
    End Sub


    ''' <summary>
    ''' Holds the form's default button while a multiline editor has focus, so it can be restored on
    ''' LostFocus.
    ''' </summary>
    Dim _FormAcceptButton As Object
    ''' <summary>
    ''' In multiline mode the form's AcceptButton is removed while focused so Enter adds a new line
    ''' instead of pressing the default button.
    ''' </summary>
    Private Sub SolrifenTextBox_GotFocus(sender As Object, e As EventArgs) Handles TextBox1.GotFocus
        If m_Multiline = True Then
            If Not IsNothing(Me.ParentForm.AcceptButton) Then
                Try
                    _FormAcceptButton = Me.ParentForm.AcceptButton
                    Me.ParentForm.AcceptButton = Nothing
                Catch
                End Try
            End If
        End If
    End Sub


    ''' <summary>
    ''' Restores the colour and any saved default button before committing the text.
    ''' </summary>
    Private Sub TextBox1_LostFocus(sender As Object, e As EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White

        If Not IsNothing(_FormAcceptButton) Then
            Try
                Me.ParentForm.AcceptButton = _FormAcceptButton
            Catch
            End Try
        End If
        updateData()
    End Sub

    ''' <summary>
    ''' Declared without a type, so any value is passed to the editor and one it rejects is ignored.
    ''' </summary>
    Public Property SelectionStart()
        Get
            Return TextBox1.SelectionStart
        End Get
        Set(ByVal value)
            Try
                TextBox1.SelectionStart = value
            Catch
            End Try

        End Set
    End Property

    ''' <summary>
    ''' The context menu belongs to the editor, so menus set on this control show when the text area
    ''' is right-clicked.
    ''' </summary>
    Public Overrides Property [ContextMenu] As ContextMenu
        Get
            Return Me.TextBox1.ContextMenu
        End Get
        Set(ByVal Value As ContextMenu)
            Try
                Me.TextBox1.ContextMenu = Value
            Catch
            End Try

        End Set
    End Property

#End Region

End Class
