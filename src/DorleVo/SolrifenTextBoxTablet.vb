' Binds one text editor to a single field of a clsDmsData record, addressed by RecordName and the
' three positions Amc, Vmc and Svmc. Reading Text fetches the stored value and formats it for
' display by DataType. Writing Text converts typed input back to its stored form, can run mobile
' or email checks, stores it and raises DmsUpdated. Values come in when the data object raises
' RefreshData, which calls Refresh. They go out when the box leaves focus or validates, which
' calls updateData. DmsDataControl must be assigned before a write can store anything.
Imports EASendMail

Public Class DmsTextBoxTablet
    Inherits UserControl
    Implements IDmsControl

    ''' <summary>
    ''' Numbers 2, 7 and 9 to 12 are not used. Each alias equals a base member, so the Text and
    ''' Numeric branches handle it exactly as they handle that member (Percentage is treated as
    ''' plain Text, for example).
    ''' </summary>
    Enum DataType As Integer
        Text = 0
        Currency = 1
        Time = 3
        NominalCode = 4
        Numeric = 5
        Text_Uppercase = 6
        Text_ProperCase = 8
        MobileNumber = 13
        EmailAddress = 14
        Text_Title = 15
        ' Other names the designer files use for these values (aliases).
        Alphanumeric = Text
        DateString = Text
        FreeFormat = Text
        None = Text
        Number = Numeric
        Percentage = Text
        Reg = Text
        [String] = Text
        StringType = Text
        TimeType = Time
        UnsignedReal = Text
        [Integer] = Numeric
    End Enum

    ''' <summary>
    ''' The record name and the three integer positions below are passed together to every data()
    ''' call that reads or writes this field.
    ''' </summary>
    Private m_SolrifenRecordName As String
    Private m_Amc As Integer
    Private m_Vmc As Integer
    Private m_Svmc As Integer
    Private m_SolrifenDataType As DataType
    Private WithEvents m_SolrifenControl As clsDmsData


    Private _dmsuser As UserDetails
    ''' <summary>
    ''' Creates a UserDetails on first read, so licence checks never see Nothing.
    ''' </summary>
    Private Property localSolrifenUser() As UserDetails
        Get
            If IsNothing(_dmsuser) Then _dmsuser = New UserDetails
            Return _dmsuser
        End Get
        Set(value As UserDetails)
            _dmsuser = value
        End Set
    End Property

    Private m_Enabled As Boolean = True
    Private m_Visible As Boolean = True
    Private resizeok As Boolean = True

    Private _MultiLineSeperator As String

    Private MobileValidationProgress As Boolean = False
    Private _EmailAddressValidationinProgress As Boolean = False

    ''' <summary>
    ''' Shadows the base property so the inner box is shown or hidden with the control; the box is
    ''' re-sized when it is shown.
    ''' </summary>
    Public Shadows Property Visible As Boolean
        Get
            Visible = m_Visible
        End Get
        Set(value As Boolean)
            m_Visible = value
            MyBase.Visible = value
            If value Then
                TextBox1.Visible = True
                resizeboxes()
            Else
                TextBox1.Visible = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' When disabled, the box becomes read-only and leaves the tab order instead of being truly
    ''' disabled, so its text stays readable.
    ''' </summary>
    Public Shadows Property Enabled() As Boolean
        Get
            Enabled = m_Enabled
        End Get
        Set(value As Boolean)
            m_Enabled = value
            If Not m_Enabled Then
                TextBox1.ReadOnly = True
                TextBox1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                TextBox1.TabStop = False
            Else
                TextBox1.ReadOnly = False
                TextBox1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
                TextBox1.TabStop = True
            End If
            resizeboxes()
        End Set
    End Property


    Public Property Type As DataType
        Get
            Type = m_SolrifenDataType
        End Get
        Set(value As DataType)
            m_SolrifenDataType = value
            resizeboxes()
        End Set
    End Property

    Public Property RecordName As String
        Get
            RecordName = m_SolrifenRecordName
        End Get
        Set(value As String)
            m_SolrifenRecordName = value
        End Set
    End Property

    Public Property Amc As Integer
        Get
            Amc = m_Amc
        End Get
        Set(value As Integer)
            m_Amc = value
        End Set
    End Property

    Public Property Vmc As Integer
        Get
            Vmc = m_Vmc
        End Get
        Set(value As Integer)
            m_Vmc = value
        End Set
    End Property

    Public Property Svmc As Integer
        Get
            Svmc = m_Svmc
        End Get
        Set(value As Integer)
            m_Svmc = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            DmsDataControl = m_SolrifenControl
        End Get
        Set(value As clsDmsData)
            ' A Nothing assignment is ignored, so once a data object is set it cannot be cleared
            ' through this property.
            If Not IsNothing(value) Then
                m_SolrifenControl = value
            End If
        End Set
    End Property

    Public Overrides Property Text As String
        Get
            ' The designer shows the field address instead of data, for example "CUST(1,2,0)".
            If Me.DesignMode Then
                Text = m_SolrifenRecordName & "(" & m_Amc & "," & m_Vmc & "," & m_Svmc & ")"
            ElseIf IsNothing(m_SolrifenControl) Then
                Return String.Empty
            Else
                Try

                    Text = m_SolrifenControl.data(m_SolrifenRecordName, m_Amc, m_Vmc, m_Svmc)

                    Select Case m_SolrifenDataType
                        Case DataType.Text_Uppercase
                            Text = Text.ToUpper
                        Case DataType.Text_ProperCase
                            Text = StrConv(Text, vbProperCase)
                        ' Stored currency is whole hundredths. For example, "1250" gives 12.5,
                        ' formatted as "12.50". A stored value that CInt cannot convert shows
                        ' "0.00".
                        Case DataType.Currency
                            Try
                                If Not Text = "" Then Text = Format((CInt(Text) / 100), "######0.00")
                            Catch
                                Text = "0.00"
                            End Try
                        Case DataType.Time
                            Text = m_SolrifenControl.Oconv(Text, "MT")
                        ' The field is read again and rounded by CInt, so "12.7" shows "13". A
                        ' non-numeric value shows empty.
                        Case DataType.Numeric
                            Try
                                Text = CInt(m_SolrifenControl.data(m_SolrifenRecordName, m_Amc, m_Vmc, m_Svmc)).ToString
                            Catch
                                Text = String.Empty
                            End Try
                        Case Else

                    End Select
                Catch
                    Text = String.Empty
                End Try
            End If
        End Get

        Set(value As String)
            Try

                Select Case m_SolrifenDataType
                    Case DataType.Text_Uppercase
                        value = StrConv(value, vbUpperCase)
                    Case DataType.Text_ProperCase
                        value = StrConv(value, vbProperCase)
                    Case DataType.Currency
                        ' An empty entry is stored unchanged. A numeric one is scaled to
                        ' hundredths, so "12.50" is stored as "1250".
                        If Not value = "" Then
                            If IsNumeric(value) Then
                                value = CDbl(value) * 100
                            Else
                                ' A non-numeric entry is not saved. The box is reloaded from the
                                ' stored record and selected for retyping, and SolrifenUpdated is
                                ' not raised.
                                If m_SolrifenControl.data(m_SolrifenRecordName, m_Amc, m_Vmc, m_Svmc) = "" Then
                                    TextBox1.Text = ""
                                Else
                                    TextBox1.Text = m_SolrifenControl.datamr2(m_SolrifenRecordName, m_Amc, m_Vmc, m_Svmc)
                                End If
                                TextBox1.SelectAll()
                                TextBox1.Focus()
                                Exit Property
                            End If
                        End If
                    Case DataType.Time
                        ' Dots are accepted as separators, so "9.30" becomes "9:30" before
                        ' conversion to the stored time form.
                        value = value.Replace(".", ":")
                        If value.IndexOf(":") = 0 Then value = value & ":00"
                        value = m_SolrifenControl.Iconv(value, "MT")
                    Case DataType.Numeric
                        ' Non-numeric input is stored as "0" rather than rejected.
                        If Not IsNumeric(value) Then
                            value = 0
                        End If
                    Case DataType.MobileNumber
                        ' Spaces are stripped first, so "07700 900123" passes IsNumeric. Input
                        ' that is still non-numeric is stored as empty.
                        value = value.Replace(" ", "")
                        If Not IsNumeric(value) Then
                            value = ""
                        Else

                            If localSolrifenUser.hasLicence("MobileValidation") Then
                                ' The flag blocks a second check while one is running. For
                                ' example, focus events fired when the warning box appears would
                                ' call this setter again.
                                If MobileValidationProgress = False Then
                                    Cursor.Current = Cursors.WaitCursor
                                    ' A temporary record is sent to the server program. The
                                    ' external web check runs only when field 2 of the returned
                                    ' record is "1".
                                    m_SolrifenControl.CreateRecordOnly("tmpMobileCheck")
                                    m_SolrifenControl.data("tmpMobileCheck", 1) = 0
                                    m_SolrifenControl.record("tmpMobileCheck") = m_SolrifenControl.CallProg("WIN.MOBILE.VALIDATE", m_SolrifenControl.record("tmpMobileCheck"))
                                    If m_SolrifenControl.data("tmpMobileCheck", 2) = "1" Then
                                        MobileValidationProgress = True

                                        Try
                                            Dim service As New uk.co.data8.webservices.mobilevalidation.MobileValidation()
                                            Dim nt As uk.co.data8.webservices.mobilevalidation.MobileValidationOutput = service.IsValid("YOUR_DATA8_USERNAME", "YOUR_DATA8_PASSWORD", value, Nothing)
                                            If nt.Result = uk.co.data8.webservices.mobilevalidation.MobileValidationStatus.Invalid Then
                                                ' An invalid result only warns; the number is still
                                                ' stored below.
                                                clsDmsData.DmsMsgbox("Mobile No " & value & " is possibly invalid", MsgBoxStyle.Exclamation, "Mobile No Invalid")
                                            End If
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

                        ' The email check runs only for a non-empty address, and the flag prevents
                        ' nested checks in the same way as the mobile flag.
                        If _EmailAddressValidationinProgress = False And value <> "" Then
                            _EmailAddressValidationinProgress = True

                            'Supplier licence, not client licence
                            If localSolrifenUser.hasLicence("MobileValidation") Then
                                Cursor.Current = Cursors.WaitCursor
                                Dim oMail = New SmtpMail("YOUR_EASENDMAIL_LICENSE_CODE")
                                Dim oSmtp = New SmtpClient()

                                ' Set sender email address, please change it to yours
                                oMail.From.Address = "support@vendor.example"

                                ' Add recipient email address, please change it to yours
                                Dim emailAddress As New MailAddress("test", value)
                                oMail.[To].Add(emailAddress)


                                Dim oServer = New SmtpServer("")

                                Try
                                    Console.WriteLine("start to test email address ...")
                                    ' This function doesn't send email to recipient.
                                    oSmtp.TestRecipients(oServer, oMail)
                                    Console.WriteLine("email address was verified!")
                                Catch ex As System.Exception
                                    Console.WriteLine("failed to test email address with the following error:")
                                    clsDmsData.DmsMsgbox("Email Address " & value & " is possibly invalid", MsgBoxStyle.Exclamation, "Email Address Invalid")
                                End Try
                            End If
                            Cursor.Current = Cursors.Default
                            _EmailAddressValidationinProgress = False
                        End If

                    Case DataType.Text_Title

                        ' This lowercases the text, then capitalises each letter at the start of a
                        ' word, and the letter right after a leading "mc" or "mac". For example,
                        ' "mcdonald o'brien" becomes "McDonald O'Brien".
                        Dim reg As String = "(?<=\b(?:mc|mac)?)[a-zA-Z]"
                        Dim UCs As String = System.Text.RegularExpressions.Regex.Replace(value.ToLower, reg, Function(m As System.Text.RegularExpressions.Match) m.Value.ToUpper)

                        value = UCs


                End Select

                ' Store and notify happen only after formatting succeeds. The Catch below swallows
                ' any exception, including one from a Nothing data object, so a failed write ends
                ' silently without DmsUpdated.
                m_SolrifenControl.data(m_SolrifenRecordName, m_Amc, m_Vmc, m_Svmc) = value
                RaiseEvent DmsUpdated()
            Catch ex As Exception

            End Try
        End Set
    End Property

    ''' <summary>
    ''' Loads the box with the formatted stored value, using the Text getter.
    ''' </summary>
    Public Function Refresh() As Object
        TextBox1.Text = Text
    End Function

    ''' <summary>
    ''' Raised by the data object when its record changes, so the box shows the new value.
    ''' </summary>
    Private Sub m_SolrifenControl_RefreshData() Handles m_SolrifenControl.RefreshData
        Refresh()
    End Sub

    Private Sub mybase_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If resizeok Then resizeboxes()
    End Sub

    ''' <summary>
    ''' Keeps the inner box the same size as the control; sizing errors are ignored.
    ''' </summary>
    Private Sub resizeboxes()
        Try
            TextBox1.Size = Size
        Catch
        End Try
    End Sub

    Public Event DmsUpdated()

    ''' <summary>
    ''' Writes only when the box differs from the formatted stored value. Leave, Validating and
    ''' LostFocus all call this, so repeat calls with an unchanged value store nothing and raise no
    ''' DmsUpdated.
    ''' </summary>
    Private Sub updateData()
        If Text <> TextBox1.Text Then
            Text = TextBox1.Text
        End If
        resizeok = True
    End Sub

    ''' <summary>
    ''' Bindings are attached to the inner box, not to this user control.
    ''' </summary>
    Public Shadows ReadOnly Property DataBindings As System.Windows.Forms.ControlBindingsCollection
        Get
            Return TextBox1.DataBindings
        End Get
    End Property

    ''' <summary>
    ''' The control always takes the parent's background colour when that colour changes.
    ''' </summary>
    Protected Overrides Sub OnParentBackColorChanged(e As EventArgs)
        Me.BackColor = Me.Parent.BackColor
    End Sub

    Private Sub SolrifenTextBox_FontChanged(sender As Object, e As EventArgs) Handles MyBase.FontChanged

    End Sub

    Private Sub TextBox1_SizeChanged(sender As Object, e As EventArgs) Handles TextBox1.SizeChanged
    End Sub

    Private Sub TextBox1_Leave(sender As Object, e As EventArgs) Handles TextBox1.Leave
        updateData()
    End Sub

    Private Sub TextBox1_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles TextBox1.Validating
        updateData()
    End Sub
    Private Sub TextBox1_Enter(sender As Object, e As EventArgs) Handles TextBox1.Enter
        Try

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Highlights the box while it has focus, but only when it is editable.
    ''' </summary>
    Private Sub TextBox1_GotFocus(sender As Object, e As EventArgs) Handles TextBox1.GotFocus
        If Enabled Then
            TextBox1.BackColor = Color.LemonChiffon
        End If
    End Sub

    Private Sub TextBox1_LostFocus(sender As Object, e As EventArgs) Handles TextBox1.LostFocus
        TextBox1.BackColor = Color.White
        ' Restores the form's accept button if one has been stored in _FormAcceptButton. The
        ' stored value is untyped, and a failed assignment is ignored.
        If Not IsNothing(_FormAcceptButton) Then
            Try
                Me.ParentForm.AcceptButton = _FormAcceptButton
            Catch
            End Try
        End If

        updateData()
    End Sub

    Private _FormAcceptButton
    ''' <summary>
    ''' The property is untyped and passes the value to the inner box. A value the box rejects, such
    ''' as a negative position, is ignored.
    ''' </summary>
    Public Property SelectionStart
        Get
            SelectionStart = TextBox1.SelectionStart
        End Get
        Set(value)
            Try
                TextBox1.SelectionStart = value
            Catch
            End Try
        End Set
    End Property


    ''' <summary>
    ''' The menu is held by the inner box, so right-clicking the editor shows it.
    ''' </summary>
    Public Overrides Property ContextMenu() As System.Windows.Forms.ContextMenu
        Get
            Return TextBox1.ContextMenu
        End Get
        Set(ByVal value As System.Windows.Forms.ContextMenu)
            Try
                TextBox1.ContextMenu = value
            Catch

            End Try
        End Set
    End Property
End Class
