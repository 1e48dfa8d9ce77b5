' Dialog that collects mailing options for sending a document. On load it shows the text to send
' and the account balance, then fills the "options" record with defaults or restores it from the
' saved Values string. The option controls read and write numbered fields of that record through
' dms. On OK the record is serialized back into Values, and each field is copied into the private
' fields behind the read-only properties, with "default" or empty entries mapped to fixed values
' and weekend despatch dates moved to Monday. StartingBalance, Values and textforsend must be set
' before the form loads; isItCanceled and the properties are read after it closes.
Imports DorleVo
Imports System.Windows.Forms

Public Class DocMailProperties
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Parsed in Load; text that is not a number is shown as a zero balance.
    ''' </summary>
    Public StartingBalance As String = "0.00"
    ''' <summary>
    ''' Serialized "options" record, read in Load to restore earlier choices and replaced on OK, so
    ''' the caller can pass it back the next time.
    ''' </summary>
    Public Values As String = String.Empty
    Public textforsend As String = String.Empty
    ''' <summary>
    ''' Only Cancel sets this True; OK leaves it unchanged and a date edit resets it, so a form
    ''' closed any other way reports False.
    ''' </summary>
    Public isItCanceled As Boolean = False

    Private _doctyp As String = String.Empty
    Private _monochrome As Boolean = False
    Private _duplex As Boolean = False
    Private _deltyp As String = String.Empty
    Private _couriertoself As Boolean = False
    ''' <summary>
    ''' Stays at the Date default when despatch is ASAP or OK fails before CheckDate runs.
    ''' </summary>
    Private _despdate As Date
    Private _despasap As Boolean = False
    Private _addrnamefmt As String = String.Empty
    Private _addrnameprefix As String = String.Empty
    Private _disccode As String = String.Empty
    Private _addrFont As String = String.Empty
    Private _addOurs As Boolean = False

#Region "public properties"
    Public ReadOnly Property AddOurAddressToMailing() As Boolean
        Get
            Return _addOurs
        End Get
    End Property

    Public ReadOnly Property AddressSectionFont() As String
        Get
            Return _addrFont
        End Get
    End Property

    Public ReadOnly Property DocumentType() As String
        Get
            Return _doctyp
        End Get
    End Property

    Public ReadOnly Property IsMonoChrome() As Boolean
        Get
            Return _monochrome
        End Get
    End Property

    Public ReadOnly Property IsDuplex() As Boolean
        Get
            Return _duplex
        End Get
    End Property

    Public ReadOnly Property DeliveryType() As String
        Get
            Return _deltyp
        End Get
    End Property

    Public ReadOnly Property CourierToSelf() As Boolean
        Get
            Return _couriertoself
        End Get
    End Property

    ''' <summary>
    ''' Holds the Date default when ASAP was chosen or the entered date did not parse.
    ''' </summary>
    Public ReadOnly Property DespatchDate() As Date
        Get
            Return _despdate
        End Get
    End Property

    Public ReadOnly Property DespatchASAP() As Boolean
        Get
            Return _despasap
        End Get
    End Property

    Public ReadOnly Property AddressNameFormat() As String
        Get
            Return _addrnamefmt
        End Get
    End Property

    Public ReadOnly Property AddressNamePrefix() As String
        Get
            Return _addrnameprefix
        End Get
    End Property

    Public ReadOnly Property DiscountCode() As String
        Get
            Return _disccode
        End Get
    End Property

#End Region

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        ' With Sunday as the first day, Weekday returns 1 for Sunday and 7 for Saturday, which
        ' match the FirstDayOfWeek values compared here.
        Dim weekdayNumber As Integer = Weekday(CDate(dms.dataDate("options", 6)), FirstDayOfWeek.Sunday)
        If (weekdayNumber = FirstDayOfWeek.Sunday) OrElse (weekdayNumber = FirstDayOfWeek.Saturday) Then
            clsDmsData.DmsMsgbox("You can't book on weekend. Date changed to next monday.")
            Dim input_date As Date = CDate(dms.dataDate("options", 6))
            Dim day_of_week As Integer = input_date.DayOfWeek
            ' For weekend days this offset is replaced below: a Saturday (6) gets 2 days and a
            ' Sunday (0) gets 1, both landing on Monday.
            Dim days As Integer = day_of_week - DayOfWeek.Monday
            If (day_of_week = 6) Then
                days = 2
            ElseIf (day_of_week = 0) Then
                days = 1
            End If
            Dim now_date As Date = input_date.AddDays(days)
            ' Written back and the controls refreshed so the user sees the moved date.
            dms.dataDate("options", 6) = CStr(now_date)
            dms.RefreshControls()
        End If
        ' Any edit of the date box clears a cancel flag left over from an earlier Cancel.
        isItCanceled = False
    End Sub

    Private Sub DocMailPropertiesNew_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        whattosend.Text = textforsend

        Dim bal As Double = 0.0R
        Try
            bal = Double.Parse(StartingBalance)
        Catch

            bal = 0.0R
        End Try
        ' Always two decimals, so "12.5" shows as £12.50; any balance below 10 turns the label
        ' red.
        Dim balancetext As String = String.Format("Account Balance £{0}", bal.ToString("0.00"))
        If bal < 10 Then
            lblAccBal.ForeColor = Drawing.Color.Red
        Else
            lblAccBal.ForeColor = Drawing.Color.Green
        End If
        lblAccBal.Text = balancetext
        With dms
            If Values = String.Empty Then

                ' Defaults: field 1 is the document type, 4 the delivery type, 6 today's date and
                ' 11 the address font; fields 9 and 10 keep whatever they held.
                .data("options", 1) = "default"
                .data("options", 2) = "1"
                .data("options", 3) = "0"
                .data("options", 4) = "Standard"
                .data("options", 5) = "0"
                .dataDate("options", 6) = Date.Now.ToShortDateString()
                .data("options", 7) = "0"
                .data("options", 8) = "default"
                .data("options", 11) = "Arial 10"
                .data("options", 12) = "0"

            Else
                .record("options").StringVal = Values
            End If
        End With
    End Sub

    Private Sub DmsCancelButton_Click(sender As Object, e As EventArgs) Handles DmsCancelButton.Click
        isItCanceled = True
        Me.Close()
    End Sub

    Private Sub DmsOKButton_Click(sender As Object, e As EventArgs) Handles DmsOKButton.Click
        Try
            ' Serialized before the fields are read, so Values holds exactly what was confirmed.
            Values = dms.record("options").StringVal
            _doctyp = dms.data("options", 1)
            _monochrome = dms.data("options", 2) = "1"
            _duplex = dms.data("options", 3) = "1"
            _deltyp = dms.data("options", 4)
            ' Both "default" and an empty value mean Standard delivery.
            If _deltyp = "default" Then _deltyp = "Standard"
            If _deltyp = "" Then _deltyp = "Standard"
            _couriertoself = dms.data("options", 5) = "1"
            _despasap = dms.data("options", 7) = "1"
            ' A date that does not parse makes despatch ASAP instead of raising an error.
            If IsDate(dms.dataDate("options", 6)) Then
                CheckDate()
            Else
                _despasap = True
            End If
            _addrnamefmt = dms.data("options", 8)
            _addrnameprefix = dms.data("options", 9)
            _disccode = dms.data("options", 10)
            _addrFont = dms.data("options", 11)
            _addOurs = dms.data("options", 12) = "1"

            If _doctyp = "default" Then
                _doctyp = "A4Letter"
            End If

            If _doctyp = "" Then
                _doctyp = "A4Letter"
            End If

            If _addrnamefmt = "default" Then
                _addrnamefmt = "Fullname"
            End If

            If _addrnamefmt = "" Then
                _addrnamefmt = "Fullname"
            End If

            ' ASAP overrides any date that CheckDate stored and resets it to the Date default.
            If _despasap Then _despdate = Nothing
            Me.Close()
        Catch EX As Exception
            ' Errors are only logged, and the form stays open because Close is skipped.
            WriteDiagnostics("JalriTo.frmDocMailProperties.DmsButton1_Click - Error: " & EX.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Repeats the weekend shift from the date box handler on OK, so a despatch date taken from the
    ''' form is never a Saturday or Sunday, and then stores it.
    ''' </summary>
    Private Sub CheckDate()

        Dim weekdayNumber As Integer = Weekday(CDate(dms.dataDate("options", 6)), FirstDayOfWeek.Sunday)
        If (weekdayNumber = FirstDayOfWeek.Sunday) OrElse (weekdayNumber = FirstDayOfWeek.Saturday) Then
            clsDmsData.DmsMsgbox("You can't book on weekend. Date changed to next monday.")
            Dim input_date As Date = CDate(dms.dataDate("options", 6))
            Dim day_of_week As Integer = input_date.DayOfWeek
            Dim days As Integer = day_of_week - DayOfWeek.Monday
            If (day_of_week = 6) Then
                days = 2
            ElseIf (day_of_week = 0) Then
                days = 1
            End If
            Dim now_date As Date = input_date.AddDays(days)
            dms.dataDate("options", 6) = CStr(now_date)
            dms.RefreshControls()
        End If
        ' Read back after any shift, so a Sunday entry is stored as the following Monday.
        _despdate = CDate(dms.dataDate("options", 6))
    End Sub

End Class
