' A DevExpress text editor bound to one field of a clsDmsData record, addressed by RecordName,
' Amc, Vmc and Svmc. The QmData getter reads that field, formats it for the chosen Type and puts
' the result into Text. The setter converts typed text the other way: case changes, currency into
' hundredths, a numeric default, and mobile and email checks. It then stores the value and raises
' DmsUpdated. On Validating, edited text is written back through the setter, and the field is
' marked modified unless the setter failed. A RefreshData event from the data object reloads Text
' on the UI thread, and IsMandatory attaches a not-blank warning rule.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports System.Text.RegularExpressions
Imports System.ComponentModel

''' <summary>
''' DmsXtraTextEdit control extends the DevExpress TextEdit and binds it to the DmsControl.
''' </summary>
<DefaultEvent("DmsUpdated")>
<ToolboxItem(True)>
Partial Public Class DmsXtraTextEdit
    Inherits TextEdit
    Implements IDmsControl


    ''' <summary>
    ''' Type selects the conversions in QmData. Aliases share their target's value, so Int behaves
    ''' exactly like Numeric, while Date_Type, Decimal and Year are plain Text and get no
    ''' conversion.
    ''' </summary>
    Public Enum DataType
        Text
        Currency
        Numeric
        Text_Uppercase
        Text_ProperCase
        MobileNumber
        EmailAddress
        Text_Title
        Percentage
        ' Other names the designer files use for these values (aliases).
        Currency_Type = Currency
        Date_Type = Text
        [Decimal] = Text
        Int = Numeric
        Normal = Text
        Num = Numeric
        Number = Numeric
        Numeric_Type = Numeric
        Signed_Integer = Numeric
        TextString = Text
        Txt = Text
        Unsigned_Integer = Numeric
        Year = Text
    End Enum
    ''' <summary>
    ''' The setter raises this after every store, including a cleared field. It is not raised when
    ''' currency input is rejected or when the store throws.
    ''' </summary>
    Public Event DmsUpdated()

    ''' <summary>
    ''' WithEvents lets DmsControl_RefreshData follow whichever data object is assigned through
    ''' DmsDataControl.
    ''' </summary>
    Private WithEvents DmsControl As clsDmsData
    Private _dmsDataType As DataType
    Private _localDmsUser As UserDetails
    ''' <summary>
    ''' The two in-progress flags stop a second email or mobile check from starting while one is
    ''' already running inside the setter.
    ''' </summary>
    Private _emailAddressValidationinProgress As Boolean = False

    Private _mobileValidationProgress As Boolean = False

    Private _isMandatory As Boolean = False

    ''' <summary>
    ''' This flag is reset at the start of every set and is set only in the setter's Catch.
    ''' Validating reads it to decide whether to call AddModifiedField.
    ''' </summary>
    Private _qmDataSetFailed As Boolean = False

    ''' <summary>
    ''' The static constructor allows you to avoid the AlphaColor control being removed from the toolbox.
    ''' </summary>
    Shared Sub New()
        RepositoryItemDmsXtraTextEdit.RegisterAlphaBlendTextEdit()

    End Sub

    ''' <summary>
    ''' This constructor is needed only for supporting visual inheritance.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' ConfigUser fills _localDmsUser, which the mobile and email branches of the setter query
        ' with hasLicence.
        ConfigUser()

    End Sub

    Public Overrides ReadOnly Property EditorTypeName As String
        Get
            Return "DmsXtraTextEdit"
        End Get
    End Property

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Shadows ReadOnly Property Properties() As RepositoryItemDmsXtraTextEdit
        Get
            Return CType(MyBase.Properties, RepositoryItemDmsXtraTextEdit)
        End Get
    End Property

    Protected Overrides Function CreateMaskBoxInstance() As TextBoxMaskBox
        Return MyBase.CreateMaskBoxInstance()
    End Function

    <System.ComponentModel.Category("Cls Data")> _
    Public Property RecordName As String

    <System.ComponentModel.Category("Cls Data")> _
    Public Property Amc As Integer

    <System.ComponentModel.Category("Cls Data")> _
    Public Property Vmc As Integer

    <System.ComponentModel.Category("Cls Data")> _
    Public Property Svmc As Integer


    ''' <summary>
    ''' Setting this to True installs the rule and validates at once. False removes both the rule
    ''' and any warning already shown.
    ''' </summary>
    <System.ComponentModel.Category("Misc")> _
    Public Property IsMandatory As Boolean
        Get
            Return _isMandatory
        End Get
        Set(value As Boolean)
            _isMandatory = value
            If value Then
                SetDxValidation()
            Else
                DxValidationProvider1.SetValidationRule(Me, Nothing)
                DxValidationProvider1.RemoveControlError(Me)
            End If
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return DmsControl
        End Get
        Set(value As clsDmsData)
            DmsControl = value
        End Set
    End Property

    Public Property Type As DataType
        Get
            Return _dmsDataType
        End Get
        Set(value As DataType)
            _dmsDataType = value
        End Set
    End Property

    ''' <summary>
    ''' The getter has a side effect: it overwrites Text with the formatted field value before
    ''' returning it.
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    Public Property QmData As String
        Get

            Try
                ' In design mode, Exit Property returns Nothing, so the designer never reads the
                ' data object.
                If Me.DesignMode Then Exit Property

                If IsNothing(DmsControl) Then
                    Return String.Empty
                End If

                Me.Text = DmsControl.data(RecordName, Amc, Vmc, Svmc)

                Select Case _dmsDataType
                    Case DataType.Text_Uppercase
                        Me.Text = UCase(Me.Text)
                    Case DataType.Text_ProperCase
                        Me.Text = StrConv(Me.Text, VbStrConv.ProperCase)
                    Case DataType.Currency
                        If Me.Text <> String.Empty Then
                            ' Currency is stored as whole hundredths. A stored "12345" shows as
                            ' "123.45", and "5" shows as "0.05".
                            Me.Text = Format(CLng(Me.Text) / 100, "######0.00")
                        End If
                    Case DataType.Numeric
                        If Me.Text <> String.Empty Then
                            ' The raw field is read again and passed through CLng, so "007" shows
                            ' as "7". A non-numeric stored value throws here, and the Catch
                            ' returns an empty string while Text keeps the raw value.
                            Me.Text = CLng(DmsControl.data(RecordName, Amc, Vmc, Svmc)).ToString
                        End If
                End Select

                ' Content only clears a warning that is already shown. An empty field does not add
                ' one here.
                If IsMandatory Then
                    If Not String.IsNullOrWhiteSpace(Me.Text) Then DxValidationProvider1.RemoveControlError(Me)
                End If

                Return Me.Text
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get


        Set(value As String)
            _qmDataSetFailed = False
            Try
                ' A null or empty value clears the stored field and skips the conversions
                ' below.
                If String.IsNullOrEmpty(value) Then
                    DmsControl.set_data(RecordName, Amc, Vmc, Svmc, String.Empty)
                    RaiseEvent DmsUpdated()
                    Exit Property
                End If

                Select Case _dmsDataType
                    Case DataType.Text_Uppercase
                        value = StrConv(value, VbStrConv.Uppercase)
                    Case DataType.Text_ProperCase
                        value = StrConv(value, VbStrConv.ProperCase)
                    Case DataType.Currency
                        If value <> String.Empty Then
                            If IsNumeric(value) Then
                                ' Numeric input is scaled to hundredths for storage; "12.5"
                                ' becomes the Double 1250, which is stored as the string "1250".
                                value = CDbl(value) * 100
                            Else
                                ' Non-numeric currency is not stored. Text is restored from the
                                ' current field (or blanked), selected and focused, and DmsUpdated
                                ' is not raised. _qmDataSetFailed stays False, so Validating still
                                ' marks the field modified.
                                If DmsControl.data(RecordName, Amc, Vmc, Svmc) = String.Empty Then
                                    Me.Text = String.Empty
                                Else
                                    Me.Text = DmsControl.datamr2(RecordName, Amc, Vmc, Svmc)
                                End If
                                Me.SelectAll()
                                Me.Focus()
                                Exit Property
                            End If
                        End If
                    Case DataType.Numeric
                        If Not IsNumeric(value) Then
                            ' Non-numeric input is stored as 0.
                            value = 0
                        End If
                    Case DataType.MobileNumber
                        ' Spaces are removed before the numeric test, so "07700 900 123" is
                        ' checked as "07700900123". Input that is still non-numeric is stored as
                        ' empty.
                        value = value.Replace(" ", String.Empty)
                        If Not IsNumeric(value) Then
                            value = String.Empty
                        Else
                            ' The remote lookup runs only when the licence is held and no check is
                            ' in progress. Field 1 of a temporary record is set to 0 and the
                            ' record is passed to the server program. A "1" in field 2 of the
                            ' reply enables the web service call.
                            If _localDmsUser.hasLicence("MobileValidation") AndAlso Not _mobileValidationProgress Then
                                DmsControl.CreateRecordOnly("tmpMobileCheck")
                                DmsControl.set_data("tmpMobileCheck", 1, 0, 0, 0)
                                DmsControl.set_record("tmpMobileCheck", DmsControl.CallProg("WIN.MOBILE.VALIDATE", DmsControl.get_record("tmpMobileCheck")))


                                If DmsControl.data("tmpMobileCheck", 2, 0, 0) = "1" Then
                                    _mobileValidationProgress = True
                                    Try
                                        Dim mobileValidator = New uk.co.data8.webservices.mobilevalidation.MobileValidation()
                                        ' An Invalid result only warns, and the number is still
                                        ' stored. Service errors are logged, not shown, and the
                                        ' Finally always clears the flag.
                                        Dim validationresult = mobileValidator.IsValid("DATA8_USERNAME", "DATA8_PASSWORD", value, Nothing)
                                        If validationresult.Result = uk.co.data8.webservices.mobilevalidation.MobileValidationStatus.Invalid Then
                                            clsDmsData.DmsMsgbox("Mobile No " & value & " is possibly invalid", MsgBoxStyle.Exclamation, "Mobile No Invalid")
                                        End If
                                    Catch ex As Exception
                                        clsDmsData.LogError("DmsXtraTextEdit_MobileValidation - Error: " & ex.Message)
                                    Finally
                                        _mobileValidationProgress = False
                                    End Try
                                End If


                            End If
                        End If
                    Case DataType.EmailAddress
                        ' The email check runs only when the licence is held. TestRecipients
                        ' checks the recipient without sending mail. Any exception is treated as a
                        ' possibly invalid address, and the value is stored anyway.
                        If Not _emailAddressValidationinProgress And value <> String.Empty Then
                            _emailAddressValidationinProgress = True
                            If _localDmsUser.hasLicence("MobileValidation") Then
                                Dim oMail As EASendMail.SmtpMail = New EASendMail.SmtpMail("EASENDMAIL_LICENSE_KEY")

                                ' Using SmtpClient for email address verification instaed of SmtpMail to improve performance.
                                Dim smtp As EASendMail.SmtpClient = New EASendMail.SmtpClient()

                                oMail.From.Address = "noreply@mailcheck.example"

                                Dim recipient As EASendMail.MailAddress = New EASendMail.MailAddress("test", value)
                                oMail.To.Add(recipient)

                                Dim server As EASendMail.SmtpServer = New EASendMail.SmtpServer(String.Empty)

                                Try
                                    Console.WriteLine("start to test email address ...")

                                    ' Just test email address and don't send out email now.
                                    smtp.TestRecipients(server, oMail)

                                    ' Email Address is valid
                                    Console.WriteLine("email address was verified!")
                                Catch ex As Exception
                                    ' Invalid email addres
                                    Console.WriteLine("failed to test email address with the following error:")
                                    clsDmsData.DmsMsgbox("Email Address " & value & " is possibly invalid", MsgBoxStyle.Exclamation, "Email Address Invalid")
                                End Try
                            End If
                            _emailAddressValidationinProgress = False
                        End If
                    Case DataType.Text_Title
                        ' Convert the contents to title case - Mc/Mac etc will be uppercase
                        value = New Regex("(?<=\b(?:mc|mac)?)[a-zA-Z]").Replace(value.ToLower, Function(m) m.Value.ToUpper)
                End Select


                ' Every path reaches this store except an empty value and rejected currency input,
                ' which both exit earlier.
                DmsControl.set_data(RecordName, Amc, Vmc, Svmc, value)
                RaiseEvent DmsUpdated()

                If IsMandatory Then
                    If Not String.IsNullOrWhiteSpace(Me.Text) Then DxValidationProvider1.RemoveControlError(Me)
                End If

            Catch ex As Exception
                ' A failed store is flagged so that Validating skips AddModifiedField, and the
                ' message is shown to the user.
                _qmDataSetFailed = True
                clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Update Failed")
            End Try
        End Set

    End Property

    ''' <summary>
    ''' Writing through QmData applies the setter's conversions and checks instead of storing Text
    ''' directly.
    ''' </summary>
    Private Sub UpdateQmData()
        Me.QmData = Me.Text
    End Sub

    Private Sub UpdateText()
        Me.Text = QmData
    End Sub

    Private Sub ConfigUser()

        _localDmsUser = GetLocalDmsUser()
    End Sub

    ''' <summary>
    ''' Each control gets its own new UserDetails, returned as Object and assigned to the typed
    ''' field.
    ''' </summary>
    Private Function GetLocalDmsUser() As Object
        Return New UserDetails

    End Function

    Private Sub DmsControl_RefreshData() Handles DmsControl.RefreshData
        RefreshText()
    End Sub

    ''' <summary>
    ''' RefreshData may arrive off the UI thread. Invoke runs UpdateText synchronously on the
    ''' control's thread. Both branches read QmData, whose getter already sets Text.
    ''' </summary>
    Private Sub RefreshText()

        If InvokeRequired Then
            Dim method = New MethodInvoker(AddressOf UpdateText)
            Invoke(method)
        Else
            Me.Text = QmData
        End If

    End Sub

    Private Sub SetDxValidation()
        ' In Manual mode the rule is checked only when Validate is called. Calling it here shows
        ' the warning at once if a mandatory field is empty.
        DxValidationProvider1.ValidationMode = ValidationMode.Manual
        Dim conditionValidationRule1 = New ConditionValidationRule
        conditionValidationRule1.ConditionOperator = ConditionOperator.IsNotBlank
        conditionValidationRule1.ErrorText = "Mandatory Field!"

        conditionValidationRule1.ErrorType = DevExpress.XtraEditors.DXErrorProvider.ErrorType.Warning
        DxValidationProvider1.SetValidationRule(Me, conditionValidationRule1)
        DxValidationProvider1.Validate()
    End Sub

    Private Sub DmsXtraTextBox_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
        ' The highlight appears only while the control is enabled, and Leave always resets it to
        ' white.
        If Me.Enabled Then Me.BackColor = Color.LightYellow
    End Sub

    Private Sub DmsXtraTextBox_Leave(sender As Object, e As EventArgs) Handles Me.Leave
        Me.BackColor = Color.White
    End Sub

    Private Sub DmsXtraTextBox_Validating(sender As Object, e As CancelEventArgs) Handles Me.Validating

        If IsMandatory Then
            If String.IsNullOrWhiteSpace(Me.Text) Then
                ' Cancelling keeps focus in an empty mandatory field, but the write-back below
                ' still runs.
                e.Cancel = True
            Else
                DxValidationProvider1.RemoveControlError(Me)
            End If
        End If

        ' Only edited text is written back. The write goes through the QmData setter
        ' conversions, and the field is then flagged as modified if the write succeeded.
        If Me.IsModified Then
            UpdateQmData()
            If Not _qmDataSetFailed Then DmsControl.AddModifiedField(RecordName, Amc, Vmc, Svmc)

        End If

    End Sub
End Class
