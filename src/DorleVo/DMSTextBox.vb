' Binds a DevExpress memo editor (MemoEdit1) to one field of a clsDmsData record, addressed by
' RecordName plus the Amc, Vmc and Svmc positions, and converts between stored and displayed forms
' by DataType. The Text getter reads, converts and caches the stored value. The setter converts
' input back, validates nominal codes and dates, writes the record and raises DmsUpdated. Edits
' reach the setter through Validating/UpdateData, the date popup, the Lookup dialog and the AI
' corrector, while RefreshData events and the Vmc/Svmc setters push stored data back through
' RefreshText. ResizeBoxes and the Create/Remove helpers fit side buttons, and OnPaint draws a
' state-coloured border.
Imports Core.Common.ErrorHandler
Imports Core.Common.TaskHelper
Imports System.Drawing

<System.ComponentModel.DefaultEvent("DmsUpdated")>
Partial Public Class DmsTextBox
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements DorleVo.IDmsControl

    ''' <summary>
    ''' Selects the branch taken in both Text accessors. It is changed only through Type, whose
    ''' setter also re-lays out the side buttons.
    ''' </summary>
    Private _dmsDataType As DataType

    ''' <summary>
    ''' Declared WithEvents so _DmsControl_RefreshData receives its RefreshData event. While it is
    ''' Nothing, the Text getter returns an empty string and the setter writes straight into the
    ''' editor instead of a record.
    ''' </summary>
    Private WithEvents _dmsControl As clsDmsData

    ''' <summary>
    ''' Only when this is set do the three text types swap the multi-line separator for line breaks
    ''' on read, and back again on write.
    ''' </summary>
    Private _isMultiline As Boolean = False

    ''' <summary>
    ''' An empty value means "use the default". The MultiLineSeperator getter then returns
    ''' clsDmsData.SVM.
    ''' </summary>
    Private _multiLineSeperator As String = String.Empty

    ''' <summary>
    ''' Replaced with a new form on every click of the AI button. It is kept in a field only so the
    ''' dialog result can be read after ShowDialog returns.
    ''' </summary>
    Private frmAICorrector As frmAITextCorrector

    ''' <summary>
    ''' The first sixteen members are the distinct conversion kinds. Every alias below shares the
    ''' value of one of them, so a Case on the base member also matches the alias: Amount takes the
    ''' Case DataType.Currency path. Because aliases are only equal numbers, adding a new distinct
    ''' kind means giving it a value no alias already uses.
    ''' </summary>
    Public Enum DataType
        Text
        Currency
        Date_
        Time
        NominalCode
        Numeric
        Text_Uppercase
        NominalDate
        Text_ProperCase
        NominalCodeComplete
        NominalCodeViewOnly
        NominalCodeAllowCrossCompany
        NominalCodeCompleteAllowCrossCompany
        ''' <summary>
        ''' MobileNumber and EmailAddress have no Case in either Text accessor, so their values pass
        ''' through unconverted in both directions.
        ''' </summary>
        MobileNumber
        EmailAddress
        ''' <summary>
        ''' No Case in the Text accessors matches this member, so it is read and written unchanged,
        ''' like plain Text without multi-line handling.
        ''' </summary>
        Text_Title 'May look strange, but does work with a DataType to CaseType DB
        ' Other names the designer files use for these values (aliases).
        _AlphaNumeric_ = Text
        _Char = Text
        _Date = Date_
        _Date_ = Date_
        _Default = Text
        _DmsTime = Time
        _Integer = Numeric
        _Number = Numeric
        _Standard = Text
        _Stock = Text
        _String = Text
        _String_ = Text
        _Text = Text
        A = Text
        a0_9 = Text
        AffDate = Date_
        All = Text
        AllCaps = Text_Uppercase
        AllCharacters = Text
        AllText = Text
        Alpha = Text
        Alphabetic = Text
        AlphaNum = Text
        AlphaNumeric = Text
        Alphanumeric10 = Text
        Alphanumeric255 = Text
        ALPHANUMERIC_ONLY = Text
        Alphanumeric_Text = Text
        AlphaString = Text
        AlphaType = Text
        Amount = Currency
        Amounts = Currency
        any = Text
        anytext = Text
        AplhaNumeric = Text
        Ascii = Text
        asciiz = Text
        assister = Text
        Base = Text
        Blank = Text
        BOOL = Text
        BooleanOnly = Text
        BUDate = Date_
        BUTime = Time
        CalculationDate = Date_
        Calendar = Date_
        CaptialiseAllFirstLetters = Text_ProperCase
        ''' <summary>
        ''' Square brackets let VB keywords such as Date, Char and Decimal serve as member names.
        ''' They still map by value like any other alias.
        ''' </summary>
        [cDate] = Date_
        cDecimal = Text
        cdtUndefined = Text
        cFM099 = Text
        [Char] = Text
        Character = Text
        CharacterData = Text
        CharacterDataType = Text
        CharacterDate = Date_
        CharacterMemoria = Text
        CharacterOnly = Text
        Characters = Text
        CharacterString = Text
        CharacterType = Text
        CharC = Text
        CharData = Text
        CharNumberAlaphaOnly = Text
        CharOnly = Text
        Chars = Text
        CHR = Text
        cldate = Date_
        clsDate = Date_
        clsString = Text
        CMLMemo = Text
        cMoney = Currency
        Code = Text
        CodeUpper = Text_Uppercase
        cString = Text
        Cur = Currency
        CurrencyData = Currency
        CustomerFirstName = Text
        CustomerPostcode = Text
        CustomerSurname = Text
        CustomIndicatesDateFormat = Date_
        D = Text
        d0_5_cur = Text
        ''' <summary>
        ''' Aliases mapped to Numeric take the getter's CInt path. A stored "007" shows as "7", and
        ''' a stored value CInt cannot convert shows as empty.
        ''' </summary>
        d0_9 = Numeric
        d0_9_signed = Numeric
        D2 = Text
        damount = Currency
        Dat = Date_
        Data = Text
        dataChar = Text
        DataCurrency = Currency
        DataDate = Date_
        DataString = Text
        datDateTime = Date_
        [Date] = Date_
        Date8 = Date_
        date8P = Date_
        Date__dd_mm_yyyy_ = Date_
        Date_Dmy = Date_
        Date_dt = Date_
        Date_Field = Date_
        Date_Renamed = Date_
        Date_Time = Date_
        Date_Type = Date_
        DateDat = Date_
        DateData = Date_
        DateDataType = Date_
        DateDMY = Date_
        DateDoubleString = Date_
        DateDT = Date_
        DateEuro = Date_
        DateField = Date_
        DateFormat = Date_
        DateOnly = Date_
        DatePicker = Date_
        Dates = Date_
        DateString = Date_
        DateT = Date_
        DateTextBox = Date_
        DateTime = Date_
        DateTimeType = Date_
        DateType = Date_
        DateValue = Date_
        datString = Text
        DATUM = Date_
        dbDateString = Date_
        dbNumeric = Numeric
        dbText = Text
        dDate = Date_
        DdMmYy = Date_
        Ddmmyyyy = Date_
        ''' <summary>
        ''' Decimal-style aliases map to Text rather than Numeric, so their stored value is shown
        ''' as-is and not rounded by CInt.
        ''' </summary>
        [Decimal] = Text
        dbDecimal = Text
        DecimalDat = Text
        DecimalData = Text
        DecimalDataType = Text
        DecimalNumber = Text
        decimals = Text
        DecimalType = Text
        DecimalUKFormat = Text
        [DEFAULT] = Text
        Description = Text
        [Dim] = Text
        Display = Text
        dmCurrency = Currency
        dmDate = Date_
        dmNumeric = Numeric
        dms_char = Text
        dms_currency = Currency
        Dms_CurrencyN = Currency
        Dms_CurrencyYn = Currency
        ''' <summary>
        ''' Mapped to Currency, so this alias gets the divide-by-100 display and multiply-by-100
        ''' storage like the other money aliases.
        ''' </summary>
        dms_cv2 = Currency
        Dms_Date = Date_
        dms_date_YYYY = Date_
        dms_longdate = Date_
        dms_numeric = Numeric
        Dms_String = Text
        ''' <summary>
        ''' Telephone aliases map to Text, not MobileNumber, so they take the plain text path.
        ''' </summary>
        Dms_Telephone = Text
        DMS_Text = Text
        DMSALPHA = Text
        dmsAlphabetic = Text
        dmsAlphaNumericType = Text
        DMSAMOUNT = Currency
        dmsCalendarYear = Text
        DmsCharacter = Text
        DmsDate = Date_
        DMSDATENULL = Date_
        dmsDateType = Date_
        dmsDecimal = Text
        DmsEmail = EmailAddress
        dmsForename = Text
        DmsInteger = Numeric
        dmsIntegerType = Numeric
        dmsLongType = Numeric
        dmsMail = EmailAddress
        dmsMoney = Currency
        DMSNONE = Text
        DmsNumeric = Numeric
        DmsPercent = Text
        DMSREGNO = Text
        DmsString = Text
        dmsSurname = Text
        DmsText = Text
        dmsTextBox = Text
        DmsTextShort = Text
        dmsTime = Time
        dmString = Text
        DmsTxt = Text
        dmsXXXXXXX = Text
        dnumeric = Numeric
        Dollars = Currency
        [Double] = Text
        DrcNo = Text
        dstring = Text
        dtChar = Text
        DTdate = Date_
        dtDecimal = Text
        dte = Date_
        dtInteger = Numeric
        dtLookup = Text
        dtmcdata = Text
        dtMobileNo = MobileNumber
        dtNone = Text
        dtNumber = Numeric
        ''' <summary>
        ''' Although named for two decimals, this alias maps to Numeric. The getter's CInt rounds
        ''' the stored value, so "2.75" displays as "3".
        ''' </summary>
        dtNumber_2dp = Numeric
        dtNumeric = Numeric
        dtNumeric3 = Numeric
        dtProperCase = Text_ProperCase
        dtStockNumber = Numeric
        dtString = Text
        dtText = Text
        dtTextBox = Text
        dtTime = Time
        DTTM = Date_
        dTyCurrencyD2 = Currency
        dTyNone = Text
        dTySmallCurrency = Currency
        dTyTextUC = Text_Uppercase
        eDate = Date_
        Email = EmailAddress
        enmAlpha = Text
        enmFixed = Text
        eNumerical = Numeric
        EnumItem = Numeric
        ePassword = Text
        EveryThing = Text
        f_mc = Text
        f_number = Numeric
        FixedLength = Text
        Float = Text
        Flt = Text
        ForeignKey = Text
        FormatDate = Date_
        FormatInteger = Numeric
        FormatPosDecimal2 = Text
        FormatString = Text
        FormattedNumber = Numeric
        Frac = Text
        Free = Text
        FreeText = Text
        ftDbCharacter = Text
        ftDbNumber = Numeric
        FullDate = Date_
        FuturePastDate = Date_
        FW_Date = Date_
        gcAlphaNumeric = Text
        gcDate = Date_
        gcDateTime = Date_
        gcNumeric_Normal = Numeric
        General = Text
        Header = Text
        HzLz = Text
        If_String = Text
        Int = Numeric
        [Integer] = Numeric
        Integer9 = Numeric
        integer_ = Numeric
        IntegerNumber = Numeric
        Integers = Numeric
        IntegerType = Numeric
        IntNum = Numeric
        IntType = Numeric
        IsNumber = Numeric
        IsText = Text
        iString = Text
        iTypeAlphaNumeric = Text
        iTypeNumeric = Numeric
        K = Text
        Left = Text
        [LET] = Text
        lin = Text
        LineOrMemoField = Text
        [Long] = Numeric
        Long_Integer = Numeric
        LongDate = Date_
        LongInteger = Numeric
        LongString = Text
        Lookup = Text
        Mask = Text
        MaskedNumber = Numeric
        Memo = Text
        MemoField = Text
        Mileage = Text
        Mobile = MobileNumber
        Monetary = Currency
        Monetry = Currency
        Money = Currency
        money_2dp = Currency
        MoneyField = Currency
        MoneyType = Currency
        MR = Text
        MultiLinestring = Text
        mvAlphaNumeric = Text
        mvDecimal = Text
        N = Text
        N0 = Numeric
        Name = Text
        NewInput = Text
        NoControl = Text
        NoFormat = Text
        Nominal = NominalCode
        NonCaptureString = Text
        NonData = Text
        None = Text
        NONNEGWHOLE = Numeric
        NonZeroNumeric = Numeric
        NorDmsInteger = Numeric
        NorDmsString = Text
        Normal = Text
        NotesLookup = Text
        [Nothing] = Text
        NotSet = Text
        NoValidation = Text
        NUM = Numeric
        Number = Numeric
        Number3 = Numeric
        Number_ = Numeric
        Number_Decimal = Text
        Numberic = Numeric
        numberneg = Numeric
        Numbers = Numeric
        NumbersOnly = Numeric
        NumberText = Numeric
        NumberType = Numeric
        NumberWithDecimals = Text
        Numeric4 = Numeric
        Numeric_Range = Numeric
        Numeric_WithLeadingZeros = Numeric
        NumericalDate = Date_
        NumericAllpositive = Numeric
        NumericalOnly = Numeric
        numericdata = Numeric
        NumericDataType = Numeric
        NumericInt16 = Numeric
        NumericMoney = Currency
        NumericNeg = Numeric
        NumericR = Numeric
        NumericSigned = Numeric
        NumericString = Text
        NumericType = Numeric
        NumericUserLocale = Numeric
        NumericWD = Numeric
        NumNoSep = Numeric
        NumType = Numeric
        Nvarchar = Text
        Part = Text
        PartNo = Text
        PartNoType = Text
        PartNum = Numeric
        Period = Text
        ''' <summary>
        ''' This alias maps to Numeric, not Text, so a stored non-integer is displayed as empty.
        ''' </summary>
        PlainText = Numeric
        PositiveDecimal = Text
        PositiveDecimalNumeric = Text
        PositiveNumber = Numeric
        PosNumeric = Numeric
        PostCode = Text
        PrettyDate = Date_
        PropperCase = Text_ProperCase
        R09 = Text
        Raw = Text
        Real = Text
        realnumber = Text
        RecordExpression = Text
        RecordText = Text
        RegNo = Text
        ReqLenNum = Numeric
        S = Text
        SageAccountCode = Text
        SageDate = Date_
        sDate = Date_
        SdateGrid = Date_
        sin = Text
        SingleLine = Text
        SmallAlpha = Text
        SmallString = Text
        smlDate = Date_
        smlString = Text
        sNumber = Numeric
        So_Date = Date_
        SpoolDate = Date_
        sString = Text
        Standard = Text
        StandardText = Text
        sTime = Time
        Str = Text
        [String] = Text
        String0 = Text
        String_Renamed = Text
        String_Type = Text
        StringData = Text
        StringDataType = Text
        StringDate = Date_
        StringT = Text
        StringType = Text
        StringValue = Text
        System = Text
        T = Text
        t_date = Date_
        t_string = Text
        t_time = Time
        t_vehicle = Text
        TBText = Text
        tDate = Date_
        Telephone = Text
        Text15 = Text
        Text_chars = Text
        Text_Renamed = Text
        Text_String = Text
        Textbox = Text
        textDate = Date_
        TextField = Text
        TextNoDictionary = Text
        textNumerical = Numeric
        textString = Text
        TextType = Text
        TextWithDate = Date_
        TextWithIcons = Text
        tim = Time
        TimeFormat = Time
        timeint = Time
        Timeonly = Time
        tNumber = Numeric
        tNumeric = Numeric
        tString = Text
        ttDate = Date_
        ttText = Text
        Txt = Text
        Type1 = Text
        Type_Character = Text
        TypeDate = Date_
        TypeIntegerOnly = Numeric
        TypeNumeric = Numeric
        TypeString = Text
        TypeText = Text
        UC = Text_Uppercase
        Ucs = Text_Uppercase
        ucString = Text_Uppercase
        Uk_Date = Date_
        Unknown = Text
        Upper = Text_Uppercase
        Uppercase = Text_Uppercase
        UpperCaseDataType = Text_Uppercase
        user_text = Text
        UserControlAlphaNumChar = Text
        UserControlChar = Text
        UserDefined = Text
        UserInitials = Text
        UserInput = Text
        Value = Text
        Values = Text
        Varchar = Text
        Varchar_Type_100 = Text
        VBCurrency = Currency
        VBDate = Date_
        VBNumeric = Numeric
        VBString = Text
        VM = Text
        WholeNumber = Numeric
        Words = Text
        wxDate = Date_
        XAlpha = Text
        xAlphaNumeric = Text
        xAmount = Currency
        xCharacter = Text
        xDecimal = Text
        XT_CHARACTER = Text
        xText = Text
        YesNo = Text
        YesNoList = Text
        MemoryVariable = Text
    End Enum

    ' Names one designer file (026 frmUploadFile) gives the field positions it binds: its "File"
    ' record holds the description in field 1 and the file's path in field 2; value and subvalue 0.
    Public Enum AllowableMoveChars
        Characters = 1
        FileName = 2
    End Enum
    ''' <summary>
    ''' Sole member with value 0, matching the Vmc and Svmc default of zero.
    ''' </summary>
    Public Enum ValueMovingChars
        NoChars = 0
    End Enum
    Public Enum SearchValueMovingChars
        NoChars = 0
    End Enum

    Private _mobileValidationProgress As Boolean = False
    Private _emailAddressValidationinProgress As Boolean = False

    ''' <summary>
    ''' Holds only this control's own enabled setting. MyBase.Enabled also reads False when a parent
    ''' is disabled, so the border colour and ResizeBoxes use this flag instead.
    ''' </summary>
    Private _isEnabled As Boolean = True

    ''' <summary>
    ''' ResizeBoxes exits at once when this is False. It starts True, and UpdateData sets it back to
    ''' True after every write.
    ''' </summary>
    Private _resizeOk As Boolean = True

    ''' <summary>
    ''' Backing value for the shadowing Visible property below.
    ''' </summary>
    Private _isVisible As Boolean = True

    ''' <summary>
    ''' The three colours GetCurrentBorderColor picks from, read once from DmsStyleConfig when the
    ''' control is constructed.
    ''' </summary>
    Private ReadOnly BorderColorDisabled As Color = DmsStyleConfig.DMSTEXTBOX_BORDER_DISABLED
    Private ReadOnly BorderColorNormal As Color = DmsStyleConfig.DMSTEXTBOX_BORDER_NORMAL
    Private ReadOnly BorderColorActive As Color = DmsStyleConfig.DMSTEXTBOX_BORDER_ACTIVE

    ''' <summary>
    ''' Set by MemoEdit1's mouse and focus handlers. Either flag being True switches the border to
    ''' the active colour.
    ''' </summary>
    Private _isBorderHovered As Boolean = False
    Private _isBorderFocused As Boolean = False
    ''' <summary>
    ''' True between btnDate_QueryPopUp and btnDate_Closed. While it is set, MemoEdit1_AfterPaint
    ''' stops invalidating this control.
    ''' </summary>
    Private _datePopupOpen As Boolean = False

    ''' <summary>
    ''' Sent together with the current editor text to frmAITextCorrector when the AI button is
    ''' clicked.
    ''' </summary>
    Public Property AIPrompt As String = String.Empty

    ''' <summary>
    ''' The one-pixel padding and the (1, 1) offset leave a pixel free on every side for the border
    ''' OnPaint draws. The editor's own border is switched off so only that border shows.
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' With GrowOnly, AutoSize can enlarge the control to fit its contents but never shrink it
        ' below its set size.
        Me.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowOnly

        ' Add any initialization after the InitializeComponent() call.
        Me.Padding = New Padding(1)

        Me.MemoEdit1.Dock = DockStyle.None
        Me.MemoEdit1.Location = New Point(1, 1)
        ' Sized from the control at construction time. After that, mybase_Resize and the button
        ' helpers keep it matched to the control and the side buttons.
        Me.MemoEdit1.Size = New Size(Me.Width - 2, Me.Height - 2)
        Me.MemoEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

        ' Focus changes the border colour only, not the editor's background. The focused
        ' appearance reuses the standard DmsTextBox background colour.
        Me.MemoEdit1.Properties.AppearanceFocused.BackColor = DmsStyleConfig.DMSTEXTBOX_BACKCOLOR
        Me.MemoEdit1.Properties.AppearanceFocused.Options.UseBackColor = True

        'Add in Handle to help draw the border when control has focus
        AddHandler Me.MemoEdit1.Paint, AddressOf MemoEdit1_AfterPaint
    End Sub

    ''' <summary>
    ''' Base painting runs first so the border lands on top. DrawRectangle with a one-pixel pen
    ''' covers one pixel beyond its width and height, so on a 100×24 control the rectangle runs from
    ''' (0,0) to (99,23), the outermost pixel ring.
    ''' </summary>
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)

        ' Draw custom border
        Using borderPen As New Pen(GetCurrentBorderColor(), 1)
            e.Graphics.DrawRectangle(borderPen, 0, 0, Me.Width - 1, Me.Height - 1)
        End Using
    End Sub

    ''' <summary>
    ''' Every repaint of the inner editor invalidates this control, so OnPaint redraws the border
    ''' after the editor has painted its area. This is skipped while the date popup is open;
    ''' btnDate_Closed invalidates once it closes.
    ''' </summary>
    Private Sub MemoEdit1_AfterPaint(sender As Object, e As PaintEventArgs)
        ' Force border repaint when focus state changes
        ' (This ensures our custom border draws over inner control)
        If Not _datePopupOpen Then
            ' False invalidates this control only and not its children, so the call does not
            ' repaint MemoEdit1 and raise its Paint event again.
            Me.Invalidate(False)
        End If
    End Sub


    ''' <summary>
    ''' Priority runs from disabled, to read-only, to focused or hovered, to normal. A focused
    ''' read-only box therefore shows the disabled colour, not the active one.
    ''' </summary>
    Private Function GetCurrentBorderColor() As Color
        If Not _isEnabled Then
            Return BorderColorDisabled
        End If

        If MemoEdit1.ReadOnly Then
            Return BorderColorDisabled
        End If

        If _isBorderFocused OrElse _isBorderHovered Then
            Return BorderColorActive
        End If

        Return BorderColorNormal
    End Function

    ''' <summary>
    ''' Only invalidates. Every flag change goes through here, and the colour is worked out when
    ''' OnPaint calls GetCurrentBorderColor.
    ''' </summary>
    Private Sub UpdateBorderState()
        ' Just trigger repaint - OnPaint handles the color
        Me.Invalidate(False)
    End Sub

    ''' <summary>
    ''' Copied from the editor's own IsModified flag in MemoEdit1_Validating, just before any write.
    ''' </summary>
    Public Property IsModified As Boolean = False

    Private _localdmsuser As UserDetails

    ''' <summary>
    ''' Created once on first read through GetLocalDmsUser and reused after that. The setter is
    ''' private. CompanyNo, BranchNo and StaffNo from this object drive the nominal and date checks.
    ''' </summary>
    Private Property localDmsUser As UserDetails
        Get
            If IsNothing(_localdmsuser) Then
                _localdmsuser = CType(GetLocalDmsUser(), UserDetails)
            End If
            Return _localdmsuser
        End Get
        Set(value As UserDetails)
            _localdmsuser = value
        End Set
    End Property

    ''' <summary>
    ''' Maps to the editor's NullText, which the editor shows in place of an empty value.
    ''' </summary>
    Public Property HintText() As String
        Get
            Return MemoEdit1.Properties.NullText
        End Get
        Set(ByVal value As String)
            MemoEdit1.Properties.NullText = value
        End Set
    End Property

    Public Property WordWrap() As Boolean
        Get
            Return WordWrap
        End Get
        Set(ByVal value As Boolean)
            MemoEdit1.Properties.WordWrap = value
        End Set
    End Property

    ''' <summary>
    ''' Switching on adds a vertical scrollbar and lets Enter insert a line break. Switching off
    ''' only clears the flag, so the scrollbar and Enter handling stay as they were.
    ''' </summary>
    Public Property MultiLine() As Boolean
        Get
            Return _isMultiline
        End Get
        Set(ByVal value As Boolean)
            _isMultiline = value
            If value Then
                MemoEdit1.Properties.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
                MemoEdit1.Properties.AcceptsReturn = True
            End If
        End Set
    End Property

    Public Property ScrollBars() As System.Windows.Forms.ScrollBars
        Get
            Return MemoEdit1.Properties.ScrollBars
        End Get
        Set(ByVal value As System.Windows.Forms.ScrollBars)
            MemoEdit1.Properties.ScrollBars = value
        End Set
    End Property

    ''' <summary>
    ''' Amc, Vmc and Svmc are the three positions passed with RecordName to every Data read and
    ''' write. Setting Amc does not refresh the editor, but setting Vmc or Svmc does.
    ''' </summary>
    Public Property Amc() As Integer

    ''' <summary>
    ''' Refreshing here makes the editor show the value at the new position as soon as the box is
    ''' re-pointed, for example when stepping through repeated values.
    ''' </summary>
    Public Property Vmc() As Integer
        Get
            Return _vmc
        End Get
        Set(ByVal value As Integer)
            _vmc = value
            RefreshText()
        End Set
    End Property

    Private _vmc As Integer

    Public Property Svmc() As Integer
        Get
            Return _svmc
        End Get
        Set(ByVal value As Integer)
            _svmc = value
            RefreshText()
        End Set
    End Property

    Private _svmc As Integer

    ''' <summary>
    ''' Assigning the data object hooks its RefreshData event through WithEvents and turns word wrap
    ''' on. It does not reload the editor; that happens on the next RefreshText.
    ''' </summary>
    Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return _dmsControl
        End Get
        Set(ByVal value As clsDmsData)
            _dmsControl = value
            MemoEdit1.Properties.WordWrap = True
        End Set
    End Property

    ''' <summary>
    ''' Limits only what can be typed into the editor. Values assigned through Text are not cut to
    ''' this length.
    ''' </summary>
    Public Sub SetMaxLenght(lenght As Integer)
        MemoEdit1.Properties.MaxLength = lenght
    End Sub

    ''' <summary>
    ''' The getter falls back to SVM while no separator is set. The setter accepts the names "VM",
    ''' "SVM" and "AM" as shorthand for the matching clsDmsData marks and stores any other string
    ''' literally. Setting "AM" stores clsDmsData.AM, and setting an empty string restores the SVM
    ''' default.
    ''' </summary>
    Public Property MultiLineSeperator() As String
        Get
            If _multiLineSeperator = String.Empty Then
                Return clsDmsData.SVM
            Else
                Return _multiLineSeperator
            End If
        End Get
        Set(ByVal value As String)
            If value = "VM" Then
                value = clsDmsData.VM
            End If
            If value = "SVM" Then
                value = clsDmsData.SVM
            End If
            If value = "AM" Then
                value = clsDmsData.AM
            End If

            _multiLineSeperator = value
        End Set
    End Property

    ''' <summary>
    ''' Name of the record in the data object. It is also compared with the sender name in
    ''' RefreshData to decide whether this box reloads.
    ''' </summary>
    Public Property RecordName() As String

    ''' <summary>
    ''' Chooses which tail ValidateNomCode appends after the four main parts of a nominal code.
    ''' </summary>
    Public Property IsSage() As Boolean

    ''' <summary>
    ''' The setter re-runs ResizeBoxes to add or drop the Lookup and date buttons and to set the
    ''' alignment. The displayed text is not recomputed, because the Text cache is keyed on the raw
    ''' stored value.
    ''' </summary>
    Public Property Type() As DmsTextBox.DataType
        Get
            Return _dmsDataType
        End Get
        Set(ByVal value As DmsTextBox.DataType)
            _dmsDataType = value
            ResizeBoxes()
        End Set
    End Property

    ''' <summary>
    ''' The setter accepts any object and converts it with CInt. Nothing is ignored, and a value
    ''' CInt rejects is silently dropped.
    ''' </summary>
    Public Property SelectionStart() As Object
        Get
            Return MemoEdit1.SelectionStart
        End Get
        Set(ByVal value As Object)
            'need to check object type here... currently assume integer
            Try
                If Not IsNothing(value) Then
                    MemoEdit1.SelectionStart = CInt(value)
                End If
            Catch ex As Exception

            End Try
        End Set
    End Property

    ''' <summary>
    ''' Hides the typed text. The inner box is multi-line, and a multi-line box shows its text
    ''' whatever its password character, so a password box is made single-line.
    ''' </summary>
    Public Property Password() As Boolean
        Get
            Return MemoEdit1.Properties.UseSystemPasswordChar
        End Get
        Set(ByVal value As Boolean)
            ' Clearing Password makes the inner box multi-line again, whatever the MultiLine
            ' property says.
            MemoEdit1.MaskBox.Multiline = Not value
            MemoEdit1.Properties.UseSystemPasswordChar = value
        End Set
    End Property

    ''' <summary>
    ''' The chosen code goes through the Text setter, so it is validated and expanded by
    ''' ValidateNomCode before being written. If the dialog returns an empty code, ValidateNomCode
    ''' rejects it and the stored value is left unchanged.
    ''' </summary>
    Private Sub BtnNominalSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnNominalSearch.Click
        Dim frmNominal As New frmNominalCode(Me)
        frmNominal.ShowDialog()
        Me.Text = frmNominal.NominalCode
    End Sub

    ''' <summary>
    ''' Shadows the base property. Hiding the box drops its date and Lookup buttons. Showing it
    ''' recreates the Lookup button (CreateNominalButton exits for non-nominal types or when
    ''' disabled) and re-runs ResizeBoxes.
    ''' </summary>
    Public Property Visible() As Boolean
        Get
            Return _isVisible
        End Get
        Set(ByVal value As Boolean)
            _isVisible = value
            MyBase.Visible = value
            If value Then
                Me.MemoEdit1.Visible = True
                CreateNominalButton()
                ResizeBoxes()
            Else
                Me.MemoEdit1.Visible = False
                RemoveDateButton()
                RemoveNominalButton()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Re-colours the border, since read-only uses the disabled colour. No re-layout happens here,
    ''' so a date button already created stays until the next ResizeBoxes, which adds one only when
    ''' the box is not read-only.
    ''' </summary>
    Public Property [ReadOnly]() As Boolean
        Get
            Return MemoEdit1.ReadOnly
        End Get
        Set(ByVal value As Boolean)
            MemoEdit1.ReadOnly = value
            UpdateBorderState()
        End Set
    End Property

    Public ReadOnly Property TextAlign() As String
        Get
        End Get
    End Property

    ''' <summary>
    ''' Disabling removes the side buttons before re-layout, and ResizeBoxes skips the button
    ''' branches while _isEnabled is False. Enabling lets ResizeBoxes create the buttons again for
    ''' the current Type.
    ''' </summary>
    Public Property Enabled() As Boolean
        Get
            Return MyBase.Enabled
        End Get
        Set(ByVal value As Boolean)
            MyBase.Enabled = value
            _isEnabled = value
            Me.MemoEdit1.Enabled = value
            If Not value Then
                RemoveDateButton()
                RemoveNominalButton()
            End If
            UpdateBorderState()
            Me.ResizeBoxes()
        End Set
    End Property

    ''' <summary>
    ''' Raised only after the setter has written to the record. It is not raised without a data
    ''' object, for rejected nominal codes, for non-numeric currency input, or when the setter
    ''' throws.
    ''' </summary>
    Public Event DmsUpdated()

    ''' <summary>
    ''' The getter turns the stored value into display text and the setter turns typed text back
    ''' into stored form. Assigning MemoEdit1.Text from this getter, as RefreshText does, is how
    ''' stored data reaches the screen. In design mode the getter shows the binding instead, for
    ''' example "JOB(3,1,0)".
    ''' </summary>
    Public Overloads Property Text() As String
        Get
            If MyBase.DesignMode Then
                Return RecordName & "(" & Amc & "," & Vmc & "," & Svmc & ")"
            End If
            If IsNothing(_dmsControl) Then
                Return String.Empty
            End If
            Dim val As String
            Try
                val = _dmsControl.Data(RecordName, Amc, Vmc, Svmc)
                ' The cache is keyed on the raw stored value. Changing Type or MultiLineSeperator
                ' alone does not reformat until the stored value changes or ClearText runs. VB
                ' compares Nothing as equal to an empty string, so an empty stored value hits the
                ' cache on a fresh box and right after ClearText, which both leave it empty.
                If val = _rawtext Then
                    Return _returnedText
                End If

                ' The raw value is remembered before conversion. The Numeric branch returns early,
                ' but it has already updated both the raw value and _returnedText.
                _rawtext = val
                Select Case _dmsDataType
                    Case DataType.Text
                        If _isMultiline Then
                            Try
                                ' Each stored separator becomes a line break. With the default SVM
                                ' separator, "A" & SVM & "B" displays as two lines.
                                val = val.Replace(MultiLineSeperator, vbCrLf)
                            Catch
                            End Try
                        End If
                    Case DataType.Text_Uppercase
                        If _isMultiline Then
                            Try
                                val = val.Replace(MultiLineSeperator, vbCrLf)
                            Catch
                            End Try
                        End If
                        ' Only the displayed copy is upper-cased. The setter upper-cases again
                        ' when the value is written back.
                        val = val.ToUpper
                    Case DataType.Text_ProperCase
                        If _isMultiline Then
                            Try
                                val = val.Replace(MultiLineSeperator, vbCrLf)
                            Catch ex As Exception
                            End Try
                        End If
                        ' ProperCase capitalises the first letter of each word and lower-cases the
                        ' rest, so "JOHN SMITH" shows as "John Smith".
                        val = StrConv(val, VbStrConv.ProperCase)
                    Case DataType.Currency
                        Try
                            'mv in currency to be divided by 100
                            If val <> String.Empty Then
                                ' Stored money is held in hundredths. "12345" shows as "123.45"
                                ' and "5" as "0.05". A stored value CDec cannot read shows as
                                ' "0.00", and an empty value stays empty.
                                val = Format(CDec(val) / 100, "######0.00")
                            End If
                        Catch
                            val = "0.00"
                        End Try
                    Case DataType.Date_
                        Try
                            ' Dates are stored as a count of days after 31/12/1967 and shown as
                            ' dd/mm/yy. "1" gives 01/01/68, "366" gives 31/12/68 because 1968 is a
                            ' leap year, and "-1" gives 30/12/67. An empty or non-numeric value
                            ' makes CInt throw, and the box shows nothing.
                            Dim myDate As New DateTime(("1967"), ("12"), 31)
                            myDate = myDate.AddDays(CInt(val))
                            val = Format(myDate.Day, "00") & "/" & Format(myDate.Month, "00") & "/" & myDate.Year.ToString.Remove(0, 2)
                        Catch
                            'just no return a date as the data incorrect
                            val = String.Empty
                        End Try
                    ' Same day-count conversion as Date_, except that an empty stored value
                    ' returns at once without going through the conversion or updating
                    ' _returnedText.
                    Case DataType.NominalDate
                        If val = String.Empty Then
                            Return val
                        End If
                        Try
                            Dim myDate As New DateTime(("1967"), ("12"), 31)
                            myDate = myDate.AddDays(CInt(val))
                            val = Format(myDate.Day, "00") & "/" & Format(myDate.Month, "00") & "/" & myDate.Year.ToString.Remove(0, 2)
                        Catch
                            'just no return a date as the data incorrect
                            val = String.Empty
                        End Try
                    Case DataType.Time
                        ' Conversion code "MT" is handed to the data object's Oconv here and to
                        ' its Iconv in the setter, so time display and storage round-trip through
                        ' that pair.
                        val = _dmsControl.Oconv(val, "MT")
                    Case DataType.NominalCode, DataType.NominalCodeAllowCrossCompany
                        If val <> String.Empty Then
                            Try
                                ' The stored code has a leading company part (index 0) that is not
                                ' shown. The next four parts are displayed, followed by a
                                ' description in brackets. A value with fewer than five parts
                                ' throws in String.Concat and shows as empty.
                                Dim nombits() As String = val.Split(".")
                                val = String.Concat(nombits(1), ".", nombits(2), ".", nombits(3), ".", nombits(4))
                                ' The lookup record is keyed by this control's Name, so each box
                                ' has its own. It is read only when absent, and later reads reuse
                                ' whatever record it already holds.
                                If Not _dmsControl.RecordExists("int*tmpnomcode*" & Name) Then
                                    _dmsControl.createrecord("int*tmpnomcode*" & Name, "NOMINAL.CODE", nombits(3), clsDmsData.ReadAction.ReadRecord)
                                End If
                                ' Attribute 1 of the NOMINAL.CODE record found by the fourth
                                ' stored part is appended in brackets as the code's description.
                                val = val & " (" & _dmsControl.Data("int*tmpnomcode*" & Name, 1, 0, 0) & ")"
                            Catch
                                val = String.Empty
                            End Try
                        Else
                            val = String.Empty
                        End If
                    ' Like NominalCode, but stored parts 5, 6, 10, 11 and 12 are shown as well.
                    ' These are the positions ValidateNomCode fills with the typed parts 4 to 8
                    ' when IsSage is False. Each missing part shows as ".0".
                    Case DataType.NominalCodeViewOnly
                        If val <> String.Empty Then
                            Try
                                Dim nombits() As String = val.Split(".")
                                val = String.Concat(nombits(1), ".", nombits(2), ".", nombits(3), ".", nombits(4))
                                ' The extra parts are added only when the stored value has more
                                ' than the five base parts. With exactly five, the display stops
                                ' at the four main parts.
                                If nombits.GetLength(0) > 5 Then
                                    Try
                                        val = String.Concat(val, ".", nombits(5))
                                    Catch ex As Exception
                                        val = val & ".0"
                                    End Try
                                    Try
                                        val = String.Concat(val, ".", nombits(6))
                                    Catch ex As Exception
                                        val = val & ".0"
                                    End Try

                                    Try
                                        val = String.Concat(val, ".", nombits(10))
                                    Catch ex As Exception
                                        val = val & ".0"
                                    End Try
                                    Try
                                        val = String.Concat(val, ".", nombits(11))
                                    Catch ex As Exception
                                        val = val & ".0"
                                    End Try
                                    Try
                                        val = String.Concat(val, ".", nombits(12))
                                    Catch ex As Exception
                                        val = val & ".0"
                                    End Try

                                End If

                                If Not _dmsControl.RecordExists("int*tmpnomcode*" & Name) Then
                                    _dmsControl.createrecord("int*tmpnomcode*" & Name, "NOMINAL.CODE", nombits(3), clsDmsData.ReadAction.ReadRecord)
                                End If
                                val = val & " (" & _dmsControl.Data("int*tmpnomcode*" & Name, 1, 0, 0) & ")"
                            Catch
                                val = String.Empty
                            End Try
                        End If
                    ' Identical to the NominalCodeViewOnly display. The two kinds differ only in
                    ' the setter, where ViewOnly skips the controlled-code authority check.
                    Case DataType.NominalCodeComplete, DataType.NominalCodeCompleteAllowCrossCompany
                        If val <> String.Empty Then
                            Try
                                Dim nombits() As String = val.Split(".")
                                val = String.Concat(nombits(1), ".", nombits(2), ".", nombits(3), ".", nombits(4))
                                If nombits.GetLength(0) > 5 Then
                                    Try
                                        val = String.Concat(val, ".", nombits(5))
                                    Catch ex As Exception
                                        val = val & ".0"
                                    End Try
                                    Try
                                        val = String.Concat(val, ".", nombits(6))
                                    Catch ex As Exception
                                        val = val & ".0"
                                    End Try

                                    Try
                                        val = String.Concat(val, ".", nombits(10))
                                    Catch ex As Exception
                                        val = val & ".0"
                                    End Try
                                    Try
                                        val = String.Concat(val, ".", nombits(11))
                                    Catch ex As Exception
                                        val = val & ".0"
                                    End Try
                                    Try
                                        val = String.Concat(val, ".", nombits(12))
                                    Catch ex As Exception
                                        val = val & ".0"
                                    End Try

                                End If
                                If Not _dmsControl.RecordExists("int*tmpnomcode*" & Name) Then
                                    _dmsControl.createrecord("int*tmpnomcode*" & Name, "NOMINAL.CODE", nombits(3), clsDmsData.ReadAction.ReadRecord)
                                End If
                                val = val & " (" & _dmsControl.Data("int*tmpnomcode*" & Name, 1, 0, 0) & ")"
                            Catch
                                val = String.Empty
                            End Try
                        End If
                    ' Re-reads the stored value rather than using val and rounds it with CInt, so
                    ' "3.6" shows as "4". A value CInt cannot convert shows as empty.
                    Case DataType.Numeric
                        Try
                            _returnedText = CInt(_dmsControl.Data(RecordName, Amc, Vmc, Svmc)).ToString
                            Return _returnedText
                        Catch
                            Return String.Empty
                        End Try
                End Select
            Catch
                _returnedText = String.Empty
                Return String.Empty
            End Try

            _returnedText = val
            Return val

        End Get
        Set(ByVal value As String)

            ' The whole conversion and write sit in one Try. Any exception drops the write
            ' silently and leaves the stored value as it was.
            Try
                Select Case _dmsDataType
                    Case DataType.Text
                        If _isMultiline Then
                            Try
                                ' The reverse of the getter: each line break becomes the
                                ' separator, so two typed lines are stored as "A" & SVM & "B"
                                ' under the default.
                                value = value.Replace(vbCrLf, MultiLineSeperator)
                            Catch
                            End Try
                        End If
                    Case DataType.Text_Uppercase
                        If _isMultiline Then
                            Try
                                value = value.Replace(vbCrLf, MultiLineSeperator)
                            Catch
                            End Try
                        End If
                        value = StrConv(value, VbStrConv.Uppercase)
                    Case DataType.Text_ProperCase
                        If _isMultiline Then
                            Try
                                value = value.Replace(vbCrLf, MultiLineSeperator)
                            Catch ex As Exception
                            End Try
                        End If
                        value = StrConv(value, VbStrConv.ProperCase)
                    ' Money typed in units is stored in hundredths: "123.45" becomes 12345 and
                    ' "12" becomes 1200. Empty input falls through and is stored empty.
                    Case DataType.Currency
                        If value <> String.Empty Then
                            If IsNumeric(value) Then
                                'mv in currency must be multiplied by 100
                                value = CDbl(value) * 100
                            Else
                                ' Non-numeric input is not written. The editor gets back the
                                ' stored amount, or stays empty if nothing is stored, and is
                                ' selected and focused so the user can retype.
                                If _dmsControl.Data(RecordName, Amc, Vmc, Svmc) = String.Empty Then
                                    MemoEdit1.Text = String.Empty
                                Else
                                    MemoEdit1.Text = _dmsControl.Datamr2(RecordName, Amc, Vmc, Svmc)
                                End If
                                MemoEdit1.SelectAll()
                                MemoEdit1.Focus()
                                Exit Property
                            End If
                        End If
                    Case DataType.Date_
                        ' Short entry: a whole number up to 31 is read as a day in the current
                        ' month and year, so "5" becomes "5/<month>/<year>". With a dot, "5.3"
                        ' becomes "5/3/<year>", day then month. "45" is not expanded and fails to
                        ' parse below.
                        If IsNumeric(value) Then
                            If CInt(value) <= 31 Then
                                If value.IndexOf(".") > 0 Then
                                    value = value.Split(".")(0) & "/" & value.Split(".")(1) & "/" & Now.Year
                                Else
                                    value = value & "/" & Now.Month & "/" & Now.Year
                                End If
                            End If
                        End If

                        ' The date text is converted by VB's implicit string-to-date rules for the
                        ' current culture. The days since 31/12/1967 are then stored, so
                        ' 01/01/1968 is stored as 1. Text that will not convert is stored empty.
                        Try
                            Dim refdate As New Date("1967", "12", 31)
                            Dim truedate As Date = value
                            Dim dateDifference As TimeSpan
                            dateDifference = truedate.Subtract(refdate)
                            value = dateDifference.TotalDays
                        Catch ex As Exception
                            value = String.Empty
                        End Try
                    ' Uses the same short entry and day-count conversion as Date_, then adds a
                    ' future-date prompt and a check against the closed accounting period.
                    Case DataType.NominalDate
                        If IsNumeric(value) Then
                            If CInt(value) <= 31 Then
                                If value.IndexOf(".") > 0 Then
                                    value = value.Split(".")(0) & "/" & value.Split(".")(1) & "/" & Now.Year
                                Else
                                    value = value & "/" & Now.Month & "/" & Now.Year
                                End If
                            End If
                        End If

                        Try

                            Dim truedate As Date = value
                            Dim refdate As New Date("1967", "12", 31)
                            Dim dateDifference As TimeSpan
                            dateDifference = truedate.Subtract(refdate)
                            value = dateDifference.TotalDays

                        Catch ex As Exception
                            value = String.Empty
                        End Try
                        Try
                            ' clsDmsData.Date() is compared as a day count, and anything more than
                            ' 30 days after it prompts the user. Answering No stores that day
                            ' instead. An empty value makes CInt throw, and the prompt is skipped.
                            If CInt(value) > clsDmsData.Date() + 30 Then
                                If MsgBox("Date is more than a month in the future! Is this correct?", MsgBoxStyle.YesNo, "Future Date") = vbNo Then
                                    value = clsDmsData.Date()
                                End If
                            End If
                        Catch
                        End Try
                        'further checking
                        Try
                            ' Value 20 of attribute 1 in the company's ACCOUNTING.PERIOD.DATES
                            ' record is the lower limit. An earlier date needs the keyword held in
                            ' attribute 12 of AUTHORITY.NUMBERS. If no keyword is set, the earlier
                            ' date is accepted.
                            _dmsControl.createrecord("NominalBackPost" & localDmsUser.CompanyNo, "PARAMETERS", "ACCOUNTING.PERIOD.DATES." & localDmsUser.CompanyNo, clsDmsData.ReadAction.ReadandCache)
                            'use date range 1 up to 20 mv
                            If CInt(value) < _dmsControl.Datanumeric("NominalBackPost" & localDmsUser.CompanyNo, 1, 20, 0) Then
                                _dmsControl.createrecord("NominalBackPostCode", "PARAMETERS", "AUTHORITY.NUMBERS", clsDmsData.ReadAction.ReadandCache)
                                If _dmsControl.Data("NominalBackPostCode", 12, 0, 0) <> "" Then
                                    'has a password set up 
                                    If _dmsControl.InputBox("Keyword", "Enter Keyword to authorise Date - prior to last closed Nominal Ledger Period", True, String.Empty, False) <> _dmsControl.Data("NominalBackPostCode", 12, 0, 0) Then
                                        ' After a wrong keyword, the stored value is put back. If
                                        ' the stored value is empty or is itself before the limit,
                                        ' the limit day is stored instead.
                                        value = _dmsControl.Data(RecordName, Amc, Vmc, Svmc)
                                        If value < _dmsControl.Datanumeric("NominalBackPost" & localDmsUser.CompanyNo, 1, 20, 0) Or _dmsControl.Data(RecordName, Amc, Vmc, Svmc) = "" Then
                                            value = _dmsControl.Datanumeric("NominalBackPost" & localDmsUser.CompanyNo, 1, 20, 0)
                                        End If
                                    End If
                                End If
                            End If
                        Catch
                        End Try
                    Case DataType.Time
                        ' Dots are accepted as separators, so "9.30" becomes "9:30". A value
                        ' beginning with a colon, such as ":30", gets ":00" appended before Iconv.
                        value = value.Replace(".", ":")
                        If value.IndexOf(":") = 0 Then
                            value = value & ":00"
                        End If
                        value = _dmsControl.Iconv(value, "MT")
                    Case DataType.NominalCode, DataType.NominalCodeAllowCrossCompany
                        ' NoEvents stays raised while ValidateNomCode reads its lookup records. On
                        ' success it is lowered before the write. ValidateNomCode receives value
                        ' by reference and replaces it with the full stored form.
                        _dmsControl.NoEvents = True
                        ' Exit Property skips the write (ValidateNomCode turns NoEvents off), so a
                        ' rejected code leaves the stored value unchanged. Empty input is always
                        ' rejected, so clearing a nominal box never writes an empty value. TabStop
                        ' on the Lookup button lets the user tab to it after a rejection.
                        If Not ValidateNomCode(value) Then
                            Me.btnNominalSearch.TabStop = True
                            Exit Property
                        Else
                            Me.btnNominalSearch.TabStop = False
                        End If
                        ' Lowered only on success, just before the shared write below.
                        _dmsControl.NoEvents = False
                    ' Validated the same way. Inside ValidateNomCode this kind skips only the
                    ' check on controlled codes below 100.
                    Case DataType.NominalCodeViewOnly
                        _dmsControl.NoEvents = True
                        If Not ValidateNomCode(value) Then
                            Me.btnNominalSearch.TabStop = True
                            Exit Property
                        Else
                            Me.btnNominalSearch.TabStop = False
                        End If
                        _dmsControl.NoEvents = False
                    ' These kinds are validated the same way as NominalCode. Their difference is
                    ' in how the getter displays the extra stored parts.
                    Case DataType.NominalCodeComplete, DataType.NominalCodeCompleteAllowCrossCompany
                        _dmsControl.NoEvents = True
                        If Not ValidateNomCode(value) Then
                            Me.btnNominalSearch.TabStop = True
                            Exit Property
                        Else
                            Me.btnNominalSearch.TabStop = False
                        End If
                        _dmsControl.NoEvents = False
                End Select
                ' Without a data object there is nowhere to store the converted value, so it goes
                ' straight into the editor.
                If IsNothing(_dmsControl) Then
                    MemoEdit1.Text = value
                Else
                    _dmsControl.Data(RecordName, Amc, Vmc, Svmc) = value

                    RaiseEvent DmsUpdated()
                End If
            Catch

            End Try
        End Set
    End Property

    ''' <summary>
    ''' Three layouts depend on Type and _isEnabled. Enabled nominal kinds drop the date button,
    ''' ensure a Lookup button and exit before the alignment step. Enabled date kinds gain a date
    ''' button unless the box is read-only. Every other case resets the editor to full width, drops
    ''' the date button and subtracts the width of any remaining side button.
    ''' </summary>
    Private Sub ResizeBoxes()
        If Not _resizeOk Then Exit Sub
        Me.SuspendLayout()

        If (Me.Type = DataType.NominalCode Or Me.Type = DataType.NominalCodeComplete Or Me.Type = DataType.NominalCodeAllowCrossCompany Or Me.Type = DataType.NominalCodeViewOnly Or Me.Type = DataType.NominalCodeCompleteAllowCrossCompany) And _isEnabled Then
            Try
                RemoveDateButton()
                CreateNominalButton()
            Catch
            End Try
            Me.ResumeLayout()
            Exit Sub
        ElseIf (Me.Type = DataType.Date_ Or Me.Type = DataType.NominalDate) And _isEnabled Then
            Try
                If Not Me.ReadOnly Then
                    CreateDateButton()
                End If
            Catch

            End Try
        Else
            Me.SuspendLayout()
            Me.MemoEdit1.Size = New Size(Me.Width - 2, Me.Height - 2)
            Me.MemoEdit1.Location = New Point(1, 1)
            RemoveDateButton()
            If Not IsNothing(btnNominalSearch) Then
                ' Each remaining button takes its width plus a one-pixel gap. On a 200-pixel-wide
                ' box with a Lookup button, the editor becomes 198 − 71 = 127 pixels wide.
                Me.MemoEdit1.Width -= btnNominalSearch.Width + 1
            End If
            If Not IsNothing(btnAITextCorrector) Then
                Me.MemoEdit1.Width -= btnAITextCorrector.Width + 1
            End If
            If Not IsNothing(btnDate) Then
                Me.MemoEdit1.Width -= btnDate.Width
            End If
            Me.ResumeLayout()
        End If
        ' Currency text is aligned Near, and every other type uses the editor's default alignment.
        ' Nominal kinds never reach this step.
        If _dmsDataType = DataType.Currency Then
            Me.MemoEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Else
            Me.MemoEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Default
        End If
    End Sub

    Private Function GetLocalDmsUser()
        'just return a new user details for now
        Return New UserDetails()
    End Function

    Private Sub UpdateText()
        ' Assigning Me.Text here runs the conversion getter, so the editor always receives display
        ' text and never the raw stored value.
        Me.MemoEdit1.Text = Me.Text
    End Sub

    ''' <summary>
    ''' RefreshData can be raised from a thread other than the UI thread. In that case the update is
    ''' marshalled onto the editor's thread with Invoke, which waits for it to finish.
    ''' </summary>
    Private Sub RefreshText()
        If Me.MemoEdit1.InvokeRequired Then
            Dim d As New MethodInvoker(AddressOf UpdateText)
            Me.MemoEdit1.Invoke(d)
        Else
            Me.MemoEdit1.Text = Me.Text
        End If
    End Sub

    Private Sub _DmsControl_RefreshData(ByVal senderRecordName As String) Handles _dmsControl.RefreshData
        ' An empty sender name acts as a broadcast, so every box bound to the data object reloads.
        ' Otherwise only boxes whose RecordName matches reload.
        If senderRecordName = RecordName Or senderRecordName = "" Then RefreshText()
    End Sub

    ''' <summary>
    ''' Input is branch.department.type.code with optional extra parts. "*" skips a part's check and
    ''' "[a,b]" lists several values. On success NominalCode is replaced by reference with the
    ''' stored form, company first. On rejection the editor and Text are usually cleared and a
    ''' message is shown.
    ''' </summary>
    Private Overloads Function ValidateNomCode(ByRef NominalCode As String) As Boolean
        ' Empty input is rejected without a message, so clearing a nominal box leaves the stored
        ' value unchanged.
        If NominalCode = String.Empty Then
            _dmsControl.NoEvents = False
            Return False
        End If

        If NominalCode.IndexOf(".") = 0 Then
            NominalCode = String.Empty
            MemoEdit1.Text = String.Empty
            Me.Text = String.Empty
            _dmsControl.NoEvents = False
            MsgBox("Error : Nominal code must be in the format branch.department.type.code", MsgBoxStyle.Exclamation)
            Me.Refresh()
            Return False
        End If

        Dim SplitNominal() As String = NominalCode.Split(".")

        ' From here on, NominalCode holds the stored form being built, starting with the user's
        ' company. CheckBranch may replace it with another branch's company for a cross-company
        ' posting.
        NominalCode = localDmsUser.CompanyNo

        ' Fewer than four parts cannot fill branch, department, type and code, so the input is
        ' rejected before any part is indexed.
        If SplitNominal.Length < 4 Then
            NominalCode = String.Empty
            MemoEdit1.Text = String.Empty
            Me.Text = String.Empty
            _dmsControl.NoEvents = False
            MsgBox("Error : Nominal code must be in the format branch.department.type.code", MsgBoxStyle.Exclamation)
            Me.Refresh()
            Return False
        End If

        If SplitNominal(0) <> "*" Then
            If SplitNominal(0).StartsWith("[") Then
                ' Strips the brackets from a list: "[1,2]" becomes "1,2]" after Remove, then "1,2"
                ' after Substring(0, 5 − 2). Each branch in the list must pass.
                Dim array() As String = SplitNominal(0).Remove(0, 1).Substring(0, Len(SplitNominal(0)) - 2).Split(",")
                For Each bnch As String In array
                    If Not CheckBranch(bnch, NominalCode) Then
                        Return False
                    End If
                Next
            Else
                If Not CheckBranch(SplitNominal(0), NominalCode) Then
                    Return False
                End If
            End If
        End If

        ' A department of "0" or "*" is not checked. Any other value must appear in attribute 2 of
        ' the NOMINAL.DEPARTMENTS profile table, and locate returning 0 means it was not found.
        If SplitNominal(1) <> "0" And SplitNominal(1) <> "*" Then

            If Not _dmsControl.RecordExists("int*tmpdepartment*" & Name) Then
                _dmsControl.createrecord("int*tmpdepartment*" & Name, "PROFILE.TABLES", "NOMINAL.DEPARTMENTS", clsDmsData.ReadAction.ReadRecord)
            End If
            If SplitNominal(1).StartsWith("[") Then
                Dim array() As String = SplitNominal(0).Remove(0, 1).Substring(0, Len(SplitNominal(1)) - 2).Split(",")
                For Each dep As String In array
                    If _dmsControl.locate("int*tmpdepartment*" & Name, dep, 2, 0) = 0 Then
                        MemoEdit1.Text = String.Empty
                        Me.Text = String.Empty
                        _dmsControl.NoEvents = False
                        MsgBox("Error : Invalid Department code", MsgBoxStyle.Exclamation)
                        Return False
                    End If
                Next
            End If
            If _dmsControl.locate("int*tmpdepartment*" & Name, SplitNominal(1), 2, 0) = 0 Then
                MemoEdit1.Text = String.Empty
                Me.Text = String.Empty
                _dmsControl.NoEvents = False
                MsgBox("Error : Invalid Department code", MsgBoxStyle.Exclamation)
                Return False
            End If
        End If
        '
        If SplitNominal(2) <> "*" Then

            If SplitNominal(2).StartsWith("[") Then

                'validating type and SplitNominal(3) code at the same time
                Dim array() As String = SplitNominal(0).Remove(0, 1).Substring(0, Len(SplitNominal(2)) - 2).Split(",")
                For Each nomType As String In array
                    _dmsControl.createrecord("int*tmpnomcode*" & Name, "NOMINAL.CODE", nomType, clsDmsData.ReadAction.ReadRecord)
                    If _dmsControl.locate("int*tmpnomcode*" & Name, SplitNominal(2), 2, 0) = 0 Then
                        MemoEdit1.Text = String.Empty
                        Me.Text = String.Empty
                        _dmsControl.NoEvents = False
                        MsgBox("Error: Invalid Nominal Type or code", MsgBoxStyle.Exclamation)
                        Return False
                    End If
                Next
            Else
                _dmsControl.createrecord("int*tmpnomcode*" & Name, "NOMINAL.CODE", SplitNominal(3), clsDmsData.ReadAction.ReadRecord)
                If _dmsControl.locate("int*tmpnomcode*" & Name, SplitNominal(2), 2, 0) = 0 Then
                    MemoEdit1.Text = String.Empty
                    Me.Text = String.Empty
                    _dmsControl.NoEvents = False
                    MsgBox("Error: Invalid Nominal Type or code", MsgBoxStyle.Exclamation)
                    Return False
                End If
            End If
        End If
        '
        Try
            ' Codes below 100 that are missing from attribute 1 of NOMINAL.CONTROLS.ALLOWED need
            ' the authority keyword in attribute 14 of AUTHORITY.NUMBERS, if one is set. A code
            ' CInt cannot read skips the check through the Catch.
            If _dmsDataType <> DataType.NominalCodeViewOnly Then
                If CInt(SplitNominal(3)) < 100 Then
                    _dmsControl.createrecord("Allowed", "PARAMETERS", "NOMINAL.CONTROLS.ALLOWED", clsDmsData.ReadAction.ReadRecord)
                    If _dmsControl.locate("Allowed", SplitNominal(3), 1, 0) = 0 Then
                        _dmsControl.createrecord("Keywords", "PARAMETERS", "AUTHORITY.NUMBERS", clsDmsData.ReadAction.ReadRecord)
                        If _dmsControl.Data("Keywords", 14, 0, 0) <> String.Empty Then
                            If _dmsControl.InputBox("Authority (14)", "Controlled Nominal Code", True, "", False) <> _dmsControl.Data("Keywords", 14, 0, 0) Then
                                MemoEdit1.Text = String.Empty
                                Me.Text = String.Empty
                                _dmsControl.NoEvents = False
                                MsgBox("Error: Invalid Authority Number!", MsgBoxStyle.Exclamation, "Nominal Code")
                                Return False
                            End If
                        End If
                    End If
                End If
            End If
        Catch
        End Try

        ' With company "1" and input "2.0.3.4000", the stored form becomes "1.2.0.3.4000".
        NominalCode = NominalCode & "." & SplitNominal(0) & "." & SplitNominal(1) & "." & SplitNominal(2) & "." & SplitNominal(3)

        ' For non-Sage codes, typed parts 4 and 5 land at stored positions 5 and 6, three ".0"
        ' fillers take positions 7 to 9, and parts 6 to 8 land at 10 to 12, the positions the
        ' getter reads. Input "2.0.3.4000.7" gives "1.2.0.3.4000.7.0.0.0.0.0.0.0". Part 5 is
        ' missing, so its Catch adds four ".0".
        If Not IsSage Then
            If SplitNominal.GetLength(0) > 4 Then
                Try
                    NominalCode = NominalCode & "." & SplitNominal(4)
                Catch
                    NominalCode = NominalCode & ".0"
                End Try
                Try
                    NominalCode = NominalCode & "." & SplitNominal(5) & ".0.0.0"
                Catch
                    NominalCode = NominalCode & ".0.0.0.0"
                End Try
                Try
                    NominalCode = NominalCode & "." & SplitNominal(6)
                Catch
                    NominalCode = NominalCode & ".0"
                End Try
                Try
                    NominalCode = NominalCode & "." & SplitNominal(7)
                Catch
                    NominalCode = NominalCode & ".0"
                End Try
                Try
                    NominalCode = NominalCode & "." & SplitNominal(8)
                Catch
                    NominalCode = NominalCode & ".0"
                End Try
            End If

        Else
            ' For Sage codes, typed parts 4 to 8 follow directly with no fillers, and each missing
            ' part becomes ".0".
            If SplitNominal.GetLength(0) > 4 Then
                Try
                    NominalCode = NominalCode & "." & SplitNominal(4)
                Catch
                    NominalCode = NominalCode & ".0"
                End Try
                Try
                    NominalCode = NominalCode & "." & SplitNominal(5)
                Catch
                    NominalCode = NominalCode & ".0"
                End Try
                Try
                    NominalCode = NominalCode & "." & SplitNominal(6)
                Catch
                    NominalCode = NominalCode & ".0"
                End Try
                Try
                    NominalCode = NominalCode & "." & SplitNominal(7)
                Catch
                    NominalCode = NominalCode & ".0"
                End Try
                Try
                    NominalCode = NominalCode & "." & SplitNominal(8)
                Catch
                    NominalCode = NominalCode & ".0"
                End Try
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Attribute 2 of value (branch + 1) in BRANCHES.ALL holds that branch's company, so branch "3"
    ''' is read from value 4. A branch of another company is rejected unless the type allows
    ''' cross-company postings. When a branch passes, the staff check and a confirmation follow. An
    ''' exception anywhere in here, such as CInt on a non-numeric branch, ends at Return True.
    ''' </summary>
    Private Function CheckBranch(ByVal BranchNo As String, ByRef NominalCode As String) As Boolean
        Try
            If BranchNo <> "0" And BranchNo <> "*" Then
                If Not _dmsControl.RecordExists("int*tmpbranch*" & Name) Then
                    _dmsControl.createrecord("int*tmpbranch*" & Name, "PARAMETERS", "BRANCHES.ALL", clsDmsData.ReadAction.ReadRecord)
                End If
                If _dmsControl.Data("int*tmpbranch*" & Name, CInt(BranchNo) + 1, 2, 0) <> localDmsUser.CompanyNo Then
                    If _dmsDataType <> DataType.NominalCodeAllowCrossCompany And _dmsDataType <> DataType.NominalCodeCompleteAllowCrossCompany Then
                        MemoEdit1.Text = String.Empty
                        Me.Text = String.Empty
                        _dmsControl.NoEvents = False
                        MsgBox("Error : Branch code is invalid", MsgBoxStyle.Exclamation)
                        Me.Refresh()
                        Return False
                    End If
                End If
                If _dmsControl.Data("int*tmpbranch*" & Name, CInt(BranchNo) + 1, 2, 0) <> localDmsUser.CompanyNo Then

                    ' For NominalCodeAllowCrossCompany, attribute 3 of the target branch must
                    ' equal attribute 3 of the user's own branch.
                    If _dmsDataType = DataType.NominalCodeAllowCrossCompany And _dmsDataType <> DataType.NominalCodeCompleteAllowCrossCompany Then

                        If _dmsControl.Data("int*tmpbranch*" & Name, CInt(BranchNo) + 1, 3, 0) <> _dmsControl.Data("int*tmpbranch*" & Name, localDmsUser.BranchNo + 1, 3, 0) Then
                            MemoEdit1.Text = String.Empty
                            Me.Text = String.Empty
                            _dmsControl.NoEvents = False
                            MsgBox("Error : Branch code is invalid", MsgBoxStyle.Exclamation)
                            Return False
                        End If

                    End If

                    If _dmsControl.Data("int*tmpbranch*" & Name, CInt(BranchNo) + 1, 2, 0) <> localDmsUser.CompanyNo Then
                        If Not _dmsControl.RecordExists("Staff") Then
                            _dmsControl.createrecord("Staff", "STAFF", localDmsUser.StaffNo, clsDmsData.ReadAction.ReadRecord)
                        End If

                        ' The user's STAFF record must list the branch in attribute 12, value 1,
                        ' before a cross-company posting can go ahead.
                        If _dmsControl.locate("Staff", BranchNo, 12, 1) = 0 Then
                            MemoEdit1.Text = String.Empty
                            Me.Text = String.Empty
                            _dmsControl.NoEvents = False
                            MsgBox("Error : Branch code is invalid", MsgBoxStyle.Exclamation)
                            Return False
                        End If
                        If MsgBox("This is a cross company posting, Continue?", MsgBoxStyle.YesNo, "Cross Company Posting") = MsgBoxResult.No Then
                            Return False
                        Else
                            ' After the user confirms, the stored code starts with the target
                            ' branch's company instead of the user's.
                            NominalCode = _dmsControl.Data("int*tmpbranch*" & Name, CInt(BranchNo) + 1, 2, 0)
                        End If
                    End If
                End If
            End If
        Catch

        End Try
        Return True
    End Function

    ''' <summary>
    ''' Focus lights the border and makes the Lookup button reachable by Tab while it is visible.
    ''' The Text setter turns that tab stop off again after a code is accepted.
    ''' </summary>
    Private Sub MemoEdit1_GotFocus(sender As Object, e As EventArgs) Handles MemoEdit1.GotFocus

        _isBorderFocused = True
        UpdateBorderState()

        If Not IsNothing(btnNominalSearch) Then
            If btnNominalSearch.Visible Then
                btnNominalSearch.TabStop = True
            End If
        End If
    End Sub

    Private Sub MemoEdit1_LostFocus(sender As Object, e As EventArgs) Handles MemoEdit1.LostFocus
        _isBorderFocused = False
        UpdateBorderState()
    End Sub

    Private Sub MemoEdit1_MouseEnter(sender As Object, e As EventArgs) Handles MemoEdit1.MouseEnter
        _isBorderHovered = True
        UpdateBorderState()
    End Sub

    Private Sub MemoEdit1_MouseLeave(sender As Object, e As EventArgs) Handles MemoEdit1.MouseLeave
        _isBorderHovered = False
        UpdateBorderState()
    End Sub

    Private Sub MemoEdit1_Leave(sender As Object, e As EventArgs) Handles MemoEdit1.Leave

    End Sub

    ''' <summary>
    ''' Writes the editor text through the Text setter, asks the data object to refresh its bound
    ''' controls, then re-checks the date button for the current type.
    ''' </summary>
    Private Sub UpdateData()
        Text = MemoEdit1.Text
        _dmsControl.RefreshControls()

        If (Me.Type = DataType.Date_ Or Me.Type = DataType.NominalDate) And Me.Enabled Then
            If Me.Enabled Then
                CreateDateButton()
            Else
                RemoveDateButton()
            End If
        Else
            RemoveDateButton()
        End If
        _resizeOk = True
    End Sub

    ''' <summary>
    ''' Raised before the calendar opens. The flag stops MemoEdit1_AfterPaint from invalidating
    ''' while the popup is shown.
    ''' </summary>
    Private Sub btnDate_QueryPopUp(sender As Object, e As ComponentModel.CancelEventArgs) Handles btnDate.QueryPopUp
        _datePopupOpen = True
    End Sub
    ''' <summary>
    ''' The picked date is formatted with the current culture's short date and sent through the Text
    ''' setter, which converts it to a day count for date kinds. "01/01/0001" is how
    ''' DateTime.MinValue prints under a day/month/year format, and that value is skipped.
    ''' </summary>
    Private Sub btnDate_Closed(sender As Object, e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles btnDate.Closed
        _datePopupOpen = False
        Try
            Dim selecteddate As Date = CType(sender, DevExpress.XtraEditors.DateEdit).DateTime
            Dim editString As String = selecteddate.ToShortDateString
            If editString <> "01/01/0001" Then
                Me.Text = editString
            End If
        Catch ex As Exception
        End Try

        ' Redraws the border once the popup has closed, since invalidation was suppressed while it
        ' was open.
        Me.Invalidate(False)
    End Sub

    ''' <summary>
    ''' Only text the user actually changed is written. Tabbing through a box leaves the record, its
    ''' events and its prompts untouched.
    ''' </summary>
    Private Sub MemoEdit1_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MemoEdit1.Validating
        Try
            Dim x = CType(sender, DevExpress.XtraEditors.MemoEdit)
            IsModified = x.IsModified
            If x.IsModified Then
                UpdateData()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Keeps the editor at full height inside the border, then lets ResizeBoxes set its width
    ''' around the side buttons.
    ''' </summary>
    Private Sub mybase_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Me.MemoEdit1.Location = New Point(1, 1)
        Me.MemoEdit1.Height = Me.Height - 2

        ResizeBoxes()
    End Sub

    ''' <summary>
    ''' Places a 50-pixel button at the right edge and narrows the editor by that width. ResizeBoxes
    ''' and the Remove helpers subtract its width plus one pixel each time they re-lay out.
    ''' </summary>
    Public Sub EnableAIButton()
        Me.SuspendLayout()
        btnAITextCorrector = New DmsButton()
        btnAITextCorrector.DefaultButton = False
        btnAITextCorrector.DmsDataControl() = Nothing
        btnAITextCorrector.Dock() = System.Windows.Forms.DockStyle.None
        btnAITextCorrector.Enabled = True
        btnAITextCorrector.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnAITextCorrector.ImageOptions.Image = My.Resources.Resources.innovation_28x28
        btnAITextCorrector.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        btnAITextCorrector.Name = "btnAITextCorrector"
        btnAITextCorrector.Size = New System.Drawing.Size(50, Me.Height - 2)
        btnAITextCorrector.TabIndex = 6
        btnAITextCorrector.UseVisualStyleBackColor = False
        btnAITextCorrector.Visible = True
        btnAITextCorrector.Location = New Point((Me.Width - btnAITextCorrector.Width - 1), 1)
        Me.Controls.Add(btnAITextCorrector)
        Me.MemoEdit1.Width = Me.Width - 2 - btnAITextCorrector.Width
        Me.ResumeLayout()
    End Sub

    ''' <summary>
    ''' The current editor text and AIPrompt go to the dialog. On OK the corrected text replaces the
    ''' editor text and UpdateData writes it without checking IsModified.
    ''' </summary>
    Private Sub btnAITextCorrector_Click(sender As Object, e As EventArgs) Handles btnAITextCorrector.Click
        frmAICorrector = New frmAITextCorrector(MemoEdit1.Text, AIPrompt)

        frmAICorrector.ShowDialog()

        If frmAICorrector.DialogResult = DialogResult.OK Then
            MemoEdit1.Text = frmAICorrector.CorrectedText
            UpdateData()
        End If
    End Sub

    Public Sub manualRefresh()
        ' Note that this doesn't check if the dataupdated belongs to this dmsTextBox
        ' However say a form has a dmstexbox with att,value,sub set
        ' And dmscombo box with att,value set
        ' Then setting value.svm would refresh the combo box with value set as tis would match
        RefreshText()
    End Sub

    ''' <summary>
    ''' Raw stored value behind the cached display text. It starts as Nothing, which VB compares as
    ''' equal to an empty string.
    ''' </summary>
    Private _rawtext As String
    Private _returnedText As String = String.Empty

    ''' <summary>
    ''' Does nothing when disabled, when a date button already exists or for non-date types. The
    ''' DateEdit has its text editor disabled, so only its drop-down button is used, placed 21×22 at
    ''' the right edge with the editor 24 pixels narrower than the control.
    ''' </summary>
    Private Sub CreateDateButton()
        If Me.Enabled = False Then Exit Sub
        If Not IsNothing(btnDate) Then Exit Sub
        If Not (Me.Type = DataType.Date_ Or Me.Type = DataType.NominalDate) Then Exit Sub

        Me.SuspendLayout()
        btnDate = New DevExpress.XtraEditors.DateEdit()

        Me.btnDate.Properties.BeginInit()
        Me.btnDate.Properties.CalendarTimeProperties.BeginInit()

        Dim _EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim context As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DmsTextBox))
        Dim _SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim _SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim _SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim _SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()

        '
        'btnDate
        '
        Me.btnDate.EditValue = Nothing
        Me.btnDate.Location = New System.Drawing.Point(180, 0)
        Me.btnDate.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDate.Name = "btnDate"
        ' Below settings previously in control needed to go here
        Me.btnDate.Properties.AllowFocused = False
        Me.btnDate.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDate.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnDate.Properties.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.btnDate.Properties.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.btnDate.Properties.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.btnDate.Properties.Appearance.Options.UseBackColor = True
        Me.btnDate.Properties.Appearance.Options.UseBorderColor = True
        Me.btnDate.Properties.AppearanceFocused.BackColor = System.Drawing.SystemColors.Control
        Me.btnDate.Properties.AppearanceFocused.BackColor2 = System.Drawing.SystemColors.Control
        Me.btnDate.Properties.AppearanceFocused.BorderColor = System.Drawing.Color.Transparent
        Me.btnDate.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.btnDate.Properties.AppearanceFocused.Options.UseBorderColor = True
        Me.btnDate.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

        ' The button image is read from this control's resources under the
        ' EditorButtonImageOptions1.Image key.
        _EditorButtonImageOptions1.Image = CType(context.GetObject("EditorButtonImageOptions1.Image"), System.Drawing.Image)
        _SerializableAppearanceObject1.BackColor = System.Drawing.Color.Transparent
        _SerializableAppearanceObject1.BackColor2 = System.Drawing.Color.Transparent
        _SerializableAppearanceObject1.Options.UseBackColor = True
        _SerializableAppearanceObject2.BackColor = System.Drawing.Color.Transparent
        _SerializableAppearanceObject2.BackColor2 = System.Drawing.Color.Transparent
        _SerializableAppearanceObject2.Options.UseBackColor = True
        _SerializableAppearanceObject3.BackColor = System.Drawing.Color.Transparent
        _SerializableAppearanceObject3.BackColor2 = System.Drawing.Color.Transparent
        _SerializableAppearanceObject3.Options.UseBackColor = True
        _SerializableAppearanceObject4.BackColor = System.Drawing.Color.Transparent
        _SerializableAppearanceObject4.BackColor2 = System.Drawing.Color.Transparent
        _SerializableAppearanceObject4.Options.UseBackColor = True
        Me.btnDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(
                    DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, _EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), _SerializableAppearanceObject1, _SerializableAppearanceObject2, _SerializableAppearanceObject3, _SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.Default)})

        Me.btnDate.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.btnDate.Properties.PopupBorderStyle = DevExpress.XtraEditors.Controls.PopupBorderStyles.Simple
        Me.btnDate.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.btnDate.Size = New System.Drawing.Size(21, 22)
        ' Overrides the fixed location set above, placing the button flush with the right edge,
        ' inside the border.
        Me.btnDate.Location = New Point((Me.Width - 22), 1)

        Me.btnDate.TabIndex = 5
        Me.btnDate.TabStop = False
        Me.btnDate.Visible = True

        Me.MemoEdit1.Location = New Point(1, 1)
        Me.MemoEdit1.Size = New System.Drawing.Size(Me.Width - 24, Me.Height - 2)

        Me.btnDate.Properties.CalendarTimeProperties.EndInit()
        Me.btnDate.Properties.EndInit()
        ' The button is added only after both EndInit calls, so it joins the control with its
        ' properties complete.
        Me.Controls.Add(btnDate)
        Me.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Hides the date button and drops the reference, then rebuilds the editor width from full size
    ''' minus any Lookup or AI button.
    ''' </summary>
    Private Sub RemoveDateButton()
        If IsNothing(btnDate) Then Exit Sub

        btnDate.Visible = False
        btnDate = Nothing
        Me.MemoEdit1.Size = New Size(Me.Width - 2, Me.Height - 2)
        Me.MemoEdit1.Location = New Point(1, 1)
        If Not IsNothing(btnNominalSearch) Then
            Me.MemoEdit1.Width -= btnNominalSearch.Width + 1
        End If
        If Not IsNothing(btnAITextCorrector) Then
            Me.MemoEdit1.Width -= btnAITextCorrector.Width + 1
        End If
    End Sub

    ''' <summary>
    ''' An existing Lookup button is just made visible again. Otherwise a 70-pixel button is created
    ''' at the right edge, and the editor shrinks by that width.
    ''' </summary>
    Private Sub CreateNominalButton()
        If Me.Type <> DataType.NominalCode And Me.Type <> DataType.NominalCodeComplete And Me.Type <> DataType.NominalCodeAllowCrossCompany And Me.Type <> DataType.NominalCodeViewOnly And Me.Type <> DataType.NominalCodeCompleteAllowCrossCompany Then Exit Sub
        If Me.Enabled = False Then Exit Sub
        If Not IsNothing(btnNominalSearch) Then
            btnNominalSearch.Visible = True
            Exit Sub
        End If


        Me.SuspendLayout()
        btnNominalSearch = New DmsButton()
        btnNominalSearch.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        btnNominalSearch.Appearance.ForeColor = System.Drawing.Color.Black
        btnNominalSearch.Appearance.Options.UseFont = True
        btnNominalSearch.Appearance.Options.UseForeColor = True
        btnNominalSearch.DefaultButton = False
        btnNominalSearch.DmsDataControl = Nothing
        btnNominalSearch.Dock = System.Windows.Forms.DockStyle.None
        btnNominalSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        btnNominalSearch.Name = "btnNominalSearch"
        btnNominalSearch.Size = New System.Drawing.Size(70, Me.Height - 2)
        btnNominalSearch.Location = New Point((Me.Width - 70 - 1), 1)
        btnNominalSearch.TabIndex = 4
        ' The ampersand makes Alt+L the button's access key.
        btnNominalSearch.Text = "&Lookup"
        btnNominalSearch.UseVisualStyleBackColor = False
        btnNominalSearch.Visible = True
        Me.MemoEdit1.Location = New Point(1, 1)
        Me.MemoEdit1.Size = New System.Drawing.Size(Me.Width - 2 - btnNominalSearch.Width, Me.Height - 2)
        Me.Controls.Add(btnNominalSearch)
        Me.ResumeLayout()
    End Sub

    ''' <summary>
    ''' Drops the Lookup button, then rebuilds the editor width from full size minus any date or AI
    ''' button.
    ''' </summary>
    Private Sub RemoveNominalButton()
        If IsNothing(btnNominalSearch) Then Exit Sub
        btnNominalSearch.Visible = False
        btnNominalSearch = Nothing

        Me.MemoEdit1.Size = New Size(Me.Width - 2, Me.Height - 2)
        Me.MemoEdit1.Location = New Point(1, 1)
        If Not IsNothing(btnDate) Then
            Me.MemoEdit1.Width -= btnDate.Width
        End If
        If Not IsNothing(btnAITextCorrector) Then
            Me.MemoEdit1.Width -= btnAITextCorrector.Width + 1
        End If
    End Sub

    ''' <summary>
    ''' On primary screens wider than 1920 pixels, the editor font is scaled by screen width over
    ''' 1366. A 9pt font on a 3840-wide screen becomes about 9 × 3840 / 1366 ≈ 25.3pt, set to a
    ''' Regular style. On narrower screens the editor font is left as it was.
    ''' </summary>
    Private Sub DmsTextBox_FontChanged(sender As Object, e As EventArgs) Handles MyBase.FontChanged
        'Added as font size too small on large screens.
        Dim currentScreenWidth = Windows.Forms.Screen.PrimaryScreen.Bounds.Width
        'Default meant for 1366 width screens, fonts to small on 4k screens
        If currentScreenWidth > 1920 Then
            Dim newSize As Single = Font.Size * (currentScreenWidth / 1366.0)
            Dim newFont As New Font(Font.FontFamily, newSize, FontStyle.Regular)
            Me.MemoEdit1.Font = newFont
            Me.MemoEdit1.Properties.Appearance.Font = newFont
        End If
    End Sub

    'Clear text on form load, so that, on load no edit function is triggered
    Public Sub ClearText()
        ' Resetting the cache makes the next getter call recompute the display text. The editor is
        ' emptied without writing to the record, so no edit or DmsUpdated is triggered.
        _rawtext = Nothing
        _returnedText = String.Empty
        Me.MemoEdit1.Text = String.Empty

    End Sub

End Class
