''' <summary>
''' A user control that edits an account number stored in a field of a shared clsDmsData record and
''' shows it together with the account's name. The field is addressed by RecordName plus the Amc,
''' Vmc and Svmc indexes. Description reads the matching ledger record into a per-control lookup
''' record, and Refresh writes that text into TextBox1, running again whenever the data object
''' raises RefreshData. The search button tries a short numeric entry directly and otherwise opens
''' frmAccountSearch; leaving the text box asks a host program whether the account suits
''' DepartmentUsage. Most members need DmsDataControl set first.
''' </summary>
Public Class DmsAccountList
    Implements DorleVo.IDmsControl

    ''' <summary>
    ''' Raised once the search button settles on an account, either through the direct lookup or
    ''' through the dialog's OK.
    ''' </summary>
    Public Event AccountSelected()

    Private WithEvents m_DmsControl As clsDmsData

    ''' <summary>
    ''' The record name and the three indexes below are always passed together to data(). Text and
    ''' Description treat an empty name or an Amc of 0 as unbound.
    ''' </summary>
    Private m_DmsRecordName As String
    Private m_Amc As Integer
    Private m_Vmc As Integer
    Private m_Svmc As Integer
    Private _AllCompanies As Boolean = False

    Private User As New UserDetails
    Private FileName As String
    ''' <summary>
    ''' True until the user presses a key after the last search. While it is False, leaving the text
    ''' box runs the search to commit what was typed.
    ''' </summary>
    Private NewText As Boolean = True
    ''' <summary>
    ''' The account number the lookup record was last loaded for, so Description skips the host read
    ''' while the field is unchanged.
    ''' </summary>
    Private SelectedAccount As String
    Private DeptUsage As String
    ''' <summary>
    ''' Set when the leave-time department check rejects the account, so Refresh keeps the cleared
    ''' text box blank until the next leave resets it.
    ''' </summary>
    Private DontDisplay As Boolean = False

    ''' <summary>
    ''' Only five distinct values exist, and every other member is an alias equal to one of them, so
    ''' CInt(Type) handed to the search form is always 1 to 5.
    ''' </summary>
    Enum AccountType
        SalesLedger = 1
        PurchaseLedger = 2
        SalesLedger_Insurance = 3
        SalesLedger_Internal = 4
        SalesLedger_LeaseCompany = 5
        ' Other names the designer files use for these values (aliases).
        _PLAcc = PurchaseLedger
        Accounts = SalesLedger
        All = SalesLedger
        Both = SalesLedger
        bought = PurchaseLedger
        CashAccount = SalesLedger
        Chart = SalesLedger
        Combo = SalesLedger
        Creditors = PurchaseLedger
        Customer = SalesLedger
        CustomerXref = SalesLedger
        Debtor = SalesLedger
        DMS_ACCOUNT_SUPPLIER = PurchaseLedger
        IMC = SalesLedger
        IncRevAccount = SalesLedger
        Input = SalesLedger
        Insurance = SalesLedger_Insurance
        JalriToType = SalesLedger
        LeasingCompany = SalesLedger_LeaseCompany
        mgt_co = SalesLedger
        Orders = SalesLedger
        pl = PurchaseLedger
        PLAccountsOnly = PurchaseLedger
        Plate = SalesLedger
        Profit_Loss = SalesLedger
        Purchase = PurchaseLedger
        PurchaseAccount = PurchaseLedger
        SaleLedger = SalesLedger
        Sales = SalesLedger
        Supplier = PurchaseLedger
        supplier_handling_charges = PurchaseLedger
        SupplierAccount = PurchaseLedger
        Suppliers = PurchaseLedger
        SuppliersCode = PurchaseLedger
        tSupplier = PurchaseLedger
        VehicleSuppliersAcCode = PurchaseLedger
        Vendor = PurchaseLedger
    End Enum

    Private m_Enabled As Boolean = True
    Private resizeok As Boolean = True

    <System.ComponentModel.Category("Dms"), System.ComponentModel.Browsable(True), System.ComponentModel.Description("Enabled")> _
    Public Property AllCompanies() As Boolean
        Get
            Return _AllCompanies
        End Get
        Set(value As Boolean)
            _AllCompanies = value
        End Set
    End Property

    <System.ComponentModel.Category("Dms"), System.ComponentModel.Browsable(True), System.ComponentModel.Description("Enabled")> _
    Shadows Property Enabled() As Boolean
        Get
            Return m_Enabled
        End Get
        Set(ByVal Value As Boolean)
            m_Enabled = Value
            Me.TextBox1.Enabled = m_Enabled
            Me.btnSearch.Enabled = m_Enabled
        End Set
    End Property

    Private m_AccountType As AccountType = AccountType.SalesLedger
    <System.ComponentModel.Category("Dms"), System.ComponentModel.Browsable(True), System.ComponentModel.Description("Type of Sales Ledger Account to Select")> _
Public Property Type() As AccountType
        Get
            Return m_AccountType
        End Get
        Set(ByVal value As AccountType)
            m_AccountType = value
            ' Only the purchase-ledger value and its aliases read PURCHASE.LEDGER; the insurance,
            ' internal and leasing types look up in SALES.LEDGER. FileName stays unset until this
            ' setter runs.
            If value = AccountType.PurchaseLedger Then
                FileName = "PURCHASE.LEDGER"
            Else
                FileName = "SALES.LEDGER"
            End If

        End Set
    End Property

    <System.ComponentModel.Category("Dms"), System.ComponentModel.Browsable(True), System.ComponentModel.Description("Record to store account no in")> _
    Property RecordName() As String
        Get
            Return m_DmsRecordName
        End Get
        Set(ByVal Value As String)
            m_DmsRecordName = Value
        End Set
    End Property
    <System.ComponentModel.Category("Dms"), System.ComponentModel.Browsable(True), System.ComponentModel.Description("AMC to store account no in")> _
    Property Amc() As Integer
        Get
            Return m_Amc
        End Get
        Set(ByVal Value As Integer)
            m_Amc = Value
        End Set
    End Property

    <System.ComponentModel.Category("Dms"), System.ComponentModel.Browsable(True), System.ComponentModel.Description("VMC to store account no in")> _
    Property Vmc() As Integer
        Get
            Return m_Vmc
        End Get
        Set(ByVal Value As Integer)
            m_Vmc = Value
        End Set
    End Property

    <System.ComponentModel.Category("Dms"), System.ComponentModel.Browsable(True), System.ComponentModel.Description("SVMC to store account no in")> _
    Property Svmc() As Integer
        Get
            Return m_Svmc
        End Get
        Set(ByVal Value As Integer)
            m_Svmc = Value
        End Set
    End Property

    <System.ComponentModel.Category("Dms"), System.ComponentModel.Browsable(False)> _
    Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return m_DmsControl
        End Get
        Set(ByVal Value As clsDmsData)
            ' Nothing is ignored, so once a data object is attached it cannot be detached through
            ' this property.
            If Not IsNothing(Value) Then
                m_DmsControl = Value
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Dms"), System.ComponentModel.Browsable(True), System.ComponentModel.Description("Text shown in text box")> _
    Overrides Property Text() As String
        Get
            ' An unbound control or a failed read gives an empty string rather than an exception.
            If IsNothing(m_DmsControl) Or m_DmsRecordName = "" Or Amc = 0 Then Return ""

            Try : Return m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)
            Catch : Return String.Empty : End Try
        End Get
        Set(ByVal Value As String)
            If Not IsNothing(m_DmsControl) Then
                ' Writes straight into the shared record and then re-renders the description from
                ' the new value.
                m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = Value
                Refresh()
            End If
        End Set
    End Property

    <System.ComponentModel.Category("Dms"), System.ComponentModel.Browsable(False)> _
    ReadOnly Property Description() As String
        Get
            If IsNothing(m_DmsControl) Then Return "Account Name"
            If m_DmsRecordName = "" Or m_Amc = 0 Then Return "Account Name"

            ' The lookup key is the user's company number followed by the account number, so
            ' company 01 and account 1234 read key 011234. It is read into a record named after
            ' this control, so several controls on one form keep separate lookups.
            If m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) <> SelectedAccount Then            'SelectedAccount is a working field to reduce unrequired host calls
                'Triggers a Refresh
                m_DmsControl.NoEvents = True
                m_DmsControl.createrecord("Lookup_AccountName" & Me.Name, FileName, User.CompanyNo & m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc), clsDmsData.ReadAction.ReadRecord)
                SelectedAccount = m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)
                m_DmsControl.NoEvents = False
            Else
                ' With the account unchanged, the lookup record is only created empty if it is
                ' missing, so that attribute 1 below can be read.
                If Not m_DmsControl.RecordExists("Lookup_AccountName" & Me.Name) Then m_DmsControl.CreateRecordOnly("Lookup_AccountName" & Me.Name, FileName)
            End If

            ' An empty account clears the lookup so that a previous account's name is not shown.
            If m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = "" Then
                m_DmsControl.ResetRecord("Lookup_AccountName" & Me.Name)
            End If

            ' The result is the account number, a hyphen and attribute 1 of the lookup record, or
            ' empty when that attribute is empty. btnSearch_Click takes the empty result to mean
            ' no account was found.
            If m_DmsControl.data("Lookup_AccountName" & Me.Name, 1) = "" Then Return ""
            Return m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) & "-" & m_DmsControl.data("Lookup_AccountName" & Me.Name, 1)

        End Get
    End Property

    <System.ComponentModel.Category("Dms"), System.ComponentModel.Browsable(False)> _
    ReadOnly Property AccountRecord() As PrideRel.DynamicArray
        Get
            ' Exposes the ledger record loaded by the last Description call; it shows nothing
            ' newer until Description runs again.
            Return m_DmsControl.record("Lookup_AccountName" & Me.Name)

        End Get
    End Property

    <System.ComponentModel.Category("Dms"), System.ComponentModel.Browsable(True), System.ComponentModel.Description("Which Department The Control Is Located In")> _
    Property DepartmentUsage() As String
        Get
            Try
                Return DeptUsage

            Catch
                Return String.Empty
            End Try
        End Get
        Set(ByVal Value As String)
            DeptUsage = Value
        End Set
    End Property


    ''' <summary>
    ''' Re-entry guard: reading Description can make the data object raise RefreshData, which would
    ''' otherwise call Refresh again.
    ''' </summary>
    Private _refreshing As Boolean = False
    'Dims and sets the textbox text to the account no
    Shadows Function Refresh()
        ' Both guards exit before the text box is touched, so a rejected account stays blank.
        If DontDisplay = True Then Exit Function
        If _refreshing Then Exit Function
        _refreshing = True
        Try
            Me.TextBox1.Text = Me.Description
        Finally
            _refreshing = False
        End Try
        MyBase.Refresh()
    End Function

    ''' <summary>
    ''' Any change reported by the shared data object re-renders this control unless a refresh is
    ''' already in progress.
    ''' </summary>
    Private Sub m_DmsControl_RefreshData() Handles m_DmsControl.RefreshData
        If _refreshing Then Exit Sub
        Refresh()
    End Sub


    Private Sub resizeboxes()
        If m_Enabled = True Then
            Me.TextBox1.Size = Me.Size
            ' Lays the text box out 5 pixels short of the search button, which sits flush with the
            ' right edge. When the control is disabled, the button is only hidden.
            Me.TextBox1.Width = (Me.Width - 5) - Me.btnSearch.Width
            Me.btnSearch.Left = Me.Width - Me.btnSearch.Width
        Else
            Me.btnSearch.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Leaving the whole control replaces whatever was typed with the account description.
    ''' </summary>
    Private Sub DmsTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        Refresh()
        resizeok = True
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim objSearchForm As frmAccountSearch
        If IsNothing(m_DmsControl) Then Exit Sub
        NewText = True
        ' Only numeric entries under five characters are tried directly; anything else goes
        ' straight to the search dialog.
        If IsNumeric(Me.TextBox1.Text) And Me.TextBox1.Text <> String.Empty Then
            If Me.TextBox1.Text.Length < 5 Then
                Dim strOrgVal As String = Me.TextBox1.Text
                'Convert to regional Format
                Dim RegFormat As String = m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)
                Dim FieldLength As Integer = Me.TextBox1.Text.Length
                Dim Format As String = String.Empty
                For Str As Integer = 1 To FieldLength
                    Format &= "0"
                Next
                ' The entry is at most four characters, so the pattern always ends up as four
                ' zeros and 12 is stored as 0012. If CLng fails, the raw text is stored instead.
                If Format.Length <= 4 Then Format = "0000"
                Try
                    m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = Microsoft.VisualBasic.Format(CLng(Me.TextBox1.Text), Format)
                Catch
                    m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = Me.TextBox1.Text
                End Try

                ' The field has already been overwritten here. An empty description means no
                ' ledger record matched, so the typed text is restored and the dialog opens with
                ' it as search text.
                If Me.Description = "" Then
                    Me.TextBox1.Text = strOrgVal
                Else
                    Refresh()
                    RaiseEvent AccountSelected()
                    Exit Sub
                End If

            End If
        End If

        ' The dialog gets the numeric account type and the all-companies flag. On OK, the chosen
        ' number goes through Text, which stores it and refreshes.
        objSearchForm = New frmAccountSearch(CInt(Me.Type), Me._AllCompanies)
        If Me.TextBox1.Text <> String.Empty Then objSearchForm.SearchText = Me.TextBox1.Text
        If objSearchForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.Text = objSearchForm.AccountNo()
            RaiseEvent AccountSelected()
        End If
        objSearchForm.Dispose()
        objSearchForm = Nothing

    End Sub

    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Enter
        ' Entering the box blanks only the display; the stored account number is unchanged until a
        ' search writes it.
        TextBox1.Text = ""
    End Sub

    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Leave
        DontDisplay = False
        TextBox1.BackColor = Color.White
        btnSearch.DefaultButton = False

        ' NewText is False only if a key was pressed since the last search, so leaving commits the
        ' typed entry first.
        If NewText = False Then
            btnSearch.PerformClick()
        End If

        ' The scratch record pltmp sends company plus typed text as attribute 1 and the department
        ' as attribute 2. The host program's reply replaces the record, and a 0 in attribute 1
        ' marks the account invalid.
        m_DmsControl.CreateRecordOnly("pltmp")
        m_DmsControl.data("pltmp", 1) = User.CompanyNo & TextBox1.Text
        m_DmsControl.data("pltmp", 2) = DepartmentUsage
        m_DmsControl.record("pltmp") = m_DmsControl.CallProg("WIN.CHECK.PL.ACCOUNT.DEPT", m_DmsControl.record("pltmp"))

        If m_DmsControl.data("pltmp", 1) = "0" Then  'Invalid Account
            TextBox1.Text = ""
            DontDisplay = True
        Else
            DontDisplay = False
        End If
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        ' The first key pressed after a search clears the description, so the user types a fresh
        ' number.
        If NewText = True Then
            TextBox1.Text = ""
            NewText = False
        End If

        ' Enter, line feed or Tab with text present runs the same search as the button.
        If e.KeyCode = Windows.Forms.Keys.Enter Or e.KeyCode = Windows.Forms.Keys.LineFeed _
        Or e.KeyCode = Windows.Forms.Keys.Tab Then
            If TextBox1.Text <> "" Then
                btnSearch.PerformClick()
            End If
        End If
    End Sub

    Private Sub DmsAccountList_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        ' Focus given to the control is passed on to the text box.
        TextBox1.Focus()
    End Sub

    Private Sub DmsAccountList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' An unset department defaults to ALL before it is sent to the host check.
        If String.IsNullOrEmpty(DepartmentUsage) Then DepartmentUsage = "ALL"
        redrawComponents()
    End Sub

    Private Sub DmsAccountList_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        redrawComponents()
    End Sub
    Private Sub mybase_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' resizeok is set True on leave and checked here; layout follows resizes only while it is
        ' True.
        If resizeok Then
            redrawComponents()
        End If
    End Sub

    Private Sub redrawComponents()
        ' When disabled, the text box takes the full width with no button; when enabled, 80 pixels
        ' are left on the right for the button.
        If m_Enabled = False Then
            btnSearch.Visible = False
            TextBox1.Width = Width
            Update()
        Else
            btnSearch.Visible = True
            TextBox1.Width = Width - 80
            Update()
        End If
    End Sub

    ''' <summary>
    ''' Lets a hosting form run the search as if the button were clicked.
    ''' </summary>
    Public Sub ButtonSearch()
        btnSearch.PerformClick()
    End Sub

    Public Sub AssignText(text As String)
        ' Sets only the displayed text; the stored field changes when a search runs.
        TextBox1.Text = text
    End Sub

End Class
