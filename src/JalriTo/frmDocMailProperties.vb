''' <summary>
''' A dialog that gathers mailing options for sending a document. On load it shows the text to send,
''' colours an account balance label, and fills the "options" record of dms either with defaults or
''' with a serialized record passed in through Values. The confirm button reads slots 1 to 12 of
''' that record into private fields and replaces "default" or empty entries with fixed defaults. It
''' also moves weekend despatch dates to Monday and closes the form, after which callers read the
''' results through the read-only properties. Editing the date text box applies the same weekend
''' shift.
''' </summary>
Public Class frmDocMailProperties

    ''' <summary>
    ''' Parsed as a Double on load; text that fails to parse is treated as 0.
    ''' </summary>
    Public StartingBalance As String = "0.00"
    ''' <summary>
    ''' Serialized "options" record. When empty, load seeds defaults; confirm overwrites it with the
    ''' current record string.
    ''' </summary>
    Public Values As String = String.Empty
    Public textforsend As String = String.Empty
    Public WindowText As String
    Private Sub frmDocMailProperties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.whattosend.Text = Me.textforsend
            'set the windows title 
            If Me.WindowText <> "" Then Me.Text = Me.WindowText

            ' Account Balance
            Dim dAccBal As Double = 0
            ' A bad balance string such as "abc" ends up as £0.00 and so is shown in red.
            Try : dAccBal = Double.Parse(StartingBalance) : Catch : dAccBal = 0 : End Try
            Dim sAccountBalance As String = "Account Balance £" & dAccBal.ToString("0.00")
            ' The threshold is strict, so 9.99 shows red and 10.00 shows green.
            If dAccBal < 10 Then
                Me.lblAccBal.ForeColor = Color.Red
            Else
                Me.lblAccBal.ForeColor = Color.Green
            End If
            Me.lblAccBal.Text = sAccountBalance

            With Me.dms
                ' Values
                If Me.Values = String.Empty Then
                    ' Slots as confirm reads them: 1 document type, 2 monochrome, 3 duplex, 4
                    ' delivery type, 5 courier to self, 6 despatch date, 7 ASAP, 8 name format, 11
                    ' font, 12 add our address. Slots 9 and 10 are not seeded here.
                    .set_data("options", 1, 0, 0, "default")
                    .set_data("options", 2, 0, 0, "1")
                    .set_data("options", 3, 0, 0, "0")
                    .set_data("options", 4, 0, 0, "Standard")
                    .set_data("options", 5, 0, 0, "0")
                    .set_dataDate("options", 6, 0, 0, DateTime.Now.ToShortDateString)
                    .set_data("options", 7, 0, 0, "0")
                    .set_data("options", 8, 0, 0, "default")
                    .set_data("options", 11, 0, 0, "Arial 10") ' default font
                    .set_data("options", 12, 0, 0, "0")
                Else
                    ' Assigning the whole record string restores every slot in one step instead of
                    ' setting each one.
                    .get_record("options").StringVal = Me.Values
                End If
            End With
        Catch ex As Exception
            ' On failure the error is logged and the form stays open with whatever setup was
            ' already done.
            Me.WriteDiagnostics("JalriTo.frmDocMailProperties.frmDocMailProperties_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private _doctyp As String = String.Empty
    Private _monochrome As Boolean = False
    Private _duplex As Boolean = False
    Private _deltyp As String = String.Empty
    Private _couriertoself As Boolean = False
    ''' <summary>
    ''' Set to Date.MinValue on confirm whenever despatch is ASAP.
    ''' </summary>
    Private _despdate As Date
    Private _despasap As Boolean = False
    Private _addrnamefmt As String = String.Empty
    Private _addrnameprefix As String = String.Empty
    Private _disccode As String = String.Empty
    Private _addrFont As String = String.Empty
    Private _addOurs As Boolean = False
    Public ReadOnly Property AddOurAddressToMailing() As Boolean
        Get
            Return Me._addOurs
        End Get
    End Property
    Public ReadOnly Property AddressSectionFont() As String
        Get
            Return Me._addrFont
        End Get
    End Property
    Public ReadOnly Property DocumentType() As String
        Get
            Return Me._doctyp
        End Get
    End Property
    Public ReadOnly Property IsMonoChrome() As Boolean
        Get
            Return Me._monochrome
        End Get
    End Property
    Public ReadOnly Property IsDuplex() As Boolean
        Get
            Return Me._duplex
        End Get
    End Property
    Public ReadOnly Property DeliveryType() As String
        Get
            Return Me._deltyp
        End Get
    End Property
    Public ReadOnly Property CourierToSelf() As Boolean
        Get
            Return Me._couriertoself
        End Get
    End Property
    Public ReadOnly Property DespatchDate() As Date
        Get
            Return Me._despdate
        End Get
    End Property
    Public ReadOnly Property DespatchASAP() As Boolean
        Get
            Return Me._despasap
        End Get
    End Property
    Public ReadOnly Property AddressNameFormat() As String
        Get
            Return Me._addrnamefmt
        End Get
    End Property
    Public ReadOnly Property AddressNamePrefix() As String
        Get
            Return Me._addrnameprefix
        End Get
    End Property
    Public ReadOnly Property DiscountCode() As String
        Get
            Return Me._disccode
        End Get
    End Property
    Private Sub DmsCheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsCheckBox4.CheckedChanged
        Try
            ' Reads slot 7 from the record, not the checkbox, so it depends on the checkbox having
            ' already written its value there.
            Me.DmsTextBox1.Enabled = (Me.dms.get_data("options", 7, 0, 0) <> "1")
        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmDocMailProperties.DmsCheckBox4_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try

            ' Captured before the weekend adjustment below, so the saved string keeps the date as
            ' entered.
            Me.Values = Me.dms.get_record("options").StringVal
            Me._doctyp = Me.dms.get_data("options", 1, 0, 0)

            Me._monochrome = Me.dms.get_data("options", 2, 0, 0) = "1"
            Me._duplex = Me.dms.get_data("options", 3, 0, 0) = "1"
            Me._deltyp = Me.dms.get_data("options", 4, 0, 0)
            ' Both "default" and empty mean the Standard delivery type.
            If Me._deltyp = "default" Then Me._deltyp = "Standard"
            If Me._deltyp = "" Then Me._deltyp = "Standard"
            Me._couriertoself = Me.dms.get_data("options", 5, 0, 0) = "1"

            Me._despasap = Me.dms.get_data("options", 7, 0, 0) = "1"
            ' A despatch date that cannot be read as a date forces ASAP instead.
            If IsDate(Me.dms.get_dataDate("options", 6, 0, 0)) Then
                ' With Sunday as the first day, Weekday gives 1 for Sunday and 7 for Saturday.
                Dim swhat As Integer = Microsoft.VisualBasic.DateAndTime.Weekday(CType(Me.dms.get_dataDate("options", 6, 0, 0), Date), FirstDayOfWeek.Sunday)
                If swhat = 1 OrElse swhat = 7 Then
                    ' if its sat or sun change date 
                    DorleVo.clsDmsData.DmsMsgbox("You can't book on weekend. Date changed to next monday.", MsgBoxStyle.OkOnly, Nothing)

                    Dim da As DateTime = CDate(Me.dms.get_dataDate("options", 6, 0, 0))

                    Dim day As Integer = da.DayOfWeek
                    ' DayOfWeek gives 0 for Sunday and 6 for Saturday. Only those days reach here,
                    ' so the two overrides always apply: a Saturday gains 2 days and a Sunday
                    ' gains 1, both landing on Monday.
                    Dim toAdd As Integer = day - 1
                    If day = 6 Then toAdd = 2
                    If day = 0 Then toAdd = 1

                    ' The shifted date is written back as text and RefreshControls updates the
                    ' bound controls to show it.
                    Me.dms.set_dataDate("options", 6, 0, 0, CStr(da.AddDays(toAdd)))
                    Me.dms.RefreshControls()
                End If
                ' Re-reads the slot so the field holds the shifted date, not the original.
                Me._despdate = CDate(Me.dms.get_dataDate("options", 6, 0, 0))
            Else

                Me._despasap = True
            End If

            Me._addrnamefmt = Me.dms.get_data("options", 8, 0, 0)
            Me._addrnameprefix = Me.dms.get_data("options", 9, 0, 0)
            Me._disccode = Me.dms.get_data("options", 10, 0, 0)
            Me._addrFont = Me.dms.get_data("options", 11, 0, 0)
            Me._addOurs = Me.dms.get_data("options", 12, 0, 0) = "1"

            If Me._doctyp = "default" Then Me._doctyp = "A4Letter"
            If Me._doctyp = "" Then Me._doctyp = "A4Letter"
            If Me._addrnamefmt = "default" Then Me._addrnamefmt = "Fullname"
            If Me._addrnamefmt = "" Then Me._addrnamefmt = "Fullname"

            ' ASAP wins over any date, including a valid or shifted one.
            If Me._despasap = True Then Me._despdate = Date.MinValue

            ' Close is reached only when no exception occurred. Otherwise the form stays open and
            ' some fields may already hold new values.
            Me.Close()
        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmDocMailProperties.DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        ' Runs the same weekend-to-Monday shift as confirm each time the text box reports an
        ' update. Here there is no IsDate check and no error handler.
        Dim swhat As Integer = Microsoft.VisualBasic.DateAndTime.Weekday(CType(Me.dms.get_dataDate("options", 6, 0, 0), Date), FirstDayOfWeek.Sunday)
        If swhat = 1 OrElse swhat = 7 Then
            ' if its sat or sun change date 
            DorleVo.clsDmsData.DmsMsgbox("You can't book on weekend. Date changed to next monday.", MsgBoxStyle.OkOnly, Nothing)

            Dim da As DateTime = CDate(Me.dms.get_dataDate("options", 6, 0, 0))

            Dim day As Integer = da.DayOfWeek
            Dim toAdd As Integer = day - 1
            If day = 6 Then toAdd = 2
            If day = 0 Then toAdd = 1

            Me.dms.set_dataDate("options", 6, 0, 0, CStr(da.AddDays(toAdd)))
            Me.dms.RefreshControls()
        End If
    End Sub
End Class
