' A user control that picks an account and stores its number in one field of a shared clsDmsData
' record, addressed by RecordName, Amc, Vmc and Svmc. The text box shows that number joined to the
' account name, read into a per-control lookup record from the ledger file chosen by Type. A typed
' number of up to four digits is padded and stored directly when a name is found for it. Otherwise
' a search dialog opens and its choice is stored. AccountSelected is raised after either route,
' and RefreshData from the data object redraws the box.
Imports DevExpress.XtraEditors
Imports Extensions
Imports System.ComponentModel
Imports System.Windows.Forms

<DefaultEvent("AccountSelected")>
Partial Public Class DmsAccountListTablet
    Inherits System.Windows.Forms.UserControl
  Implements IDmsControl

#Region " Private Variables"
  Private m_DmsRecordName As String
  Private m_Amc As Int32
  Private m_Vmc As Int32
  Private m_Svmc As Int32
  Private WithEvents m_DmsControl As clsDmsData
  Private _AllCompanies As Boolean = False
  Private User As New UserDetails
  ''' <summary>
  ''' Set only by the Type setter: PURCHASE.LEDGER for purchase accounts and SALES.LEDGER for every
  ''' other type.
  ''' </summary>
  Private FileName As String
  ''' <summary>
  ''' True right after a search or store. The next key press then clears the box and sets it False.
  ''' While it is False, leaving the box starts a search.
  ''' </summary>
  Private NewText As Boolean = True
#End Region

#Region " Events"
  Public Shadows Event AccountSelected()
  ''' <summary>
  ''' Backs the shadowed Enabled, so it is separate from the base control's Enabled. setcolors and
  ''' resizeboxes read this value.
  ''' </summary>
  Private m_Enabled As Boolean = True
#End Region

  ' Event handler for the Resize event
  Private Sub mybase_Resize(sender As Object, e As EventArgs) Handles Me.Resize
    If resizeok Then resizeboxes()
  End Sub

  ' Flag indicating if resizing of the control is allowed
  Dim resizeok As Boolean = True

#Region " Properties"
  <Category("Dms")>
  <Browsable(True)>
  <Description("Enabled")>
  Public Property AllCompanies As Boolean
    Get
      Return _AllCompanies
    End Get
    Set(value As Boolean)
      _AllCompanies = value
    End Set
  End Property

  <Category("Dms")>
  <Browsable(True)>
  <Description("Enabled")>
  Public Shadows Property Enabled() As Boolean
    Get
      Return m_Enabled
    End Get
    Set(value As Boolean)
      m_Enabled = value
      TextBox1.Enabled = m_Enabled
      btnSearch.Enabled = m_Enabled
    End Set
  End Property

  Public Enum AccountType
    SalesLedger = 1
    PurchaseLedger = 2
    SalesLedger_Insurance = 3
    SalesLedger_Internal = 4
    SalesLedger_LeaseCompany = 5
    ' Other names the designer files use for these values (aliases).
    Insurance = SalesLedger_Insurance
    ''' <summary>
    ''' Supplier equals PurchaseLedger, so it also selects PURCHASE.LEDGER. Insurance selects
    ''' SALES.LEDGER.
    ''' </summary>
    Supplier = PurchaseLedger
  End Enum
  Private m_AccountType As AccountType = AccountType.SalesLedger
  <Category("Dms")>
  <Browsable(True)>
  <Description("Type of Sales Ledger Account to Select")>
  Public Shadows Property Type() As AccountType
    Get
      Return m_AccountType
    End Get
    Set(ByVal value As AccountType)
      m_AccountType = value
      If value = AccountType.PurchaseLedger Then
        FileName = "PURCHASE.LEDGER"
      Else
        FileName = "SALES.LEDGER"
      End If
    End Set
  End Property

  <Category("Dms")>
  <Browsable(True)>
  <Description("Record to store account no in")>
  Public Property RecordName() As String
    Get
      Return m_DmsRecordName
    End Get
    Set(ByVal value As String)
      m_DmsRecordName = value
    End Set
  End Property

  <Category("Dms")>
  <Browsable(True)>
  <Description("AMC to store account no in")>
  Public Property Amc() As Int32
    Get
      Return m_Amc
    End Get
    Set(ByVal value As Int32)
      m_Amc = value
    End Set
  End Property

  <Category("Dms")>
  <Browsable(True)>
  <Description("VMC to store account no in")>
  Public Property Vmc() As Int32
    Get
      Return m_Vmc
    End Get
    Set(ByVal value As Int32)
      m_Vmc = value
    End Set
  End Property

  <Category("Dms")>
  <Browsable(True)>
  <Description("SVMC to store account no in")>
  Public Property Svmc() As Int32
    Get
      Return m_Svmc
    End Get
    Set(ByVal value As Int32)
      m_Svmc = value
    End Set
  End Property

  <Category("Dms")>
  <Browsable(False)>
  Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
    Get
      Return m_DmsControl
    End Get
    Set(ByVal value As clsDmsData)
      ' Nothing is ignored, so an attached data object cannot be cleared through this property.
      If Not IsNothing(value) Then
        m_DmsControl = value
      End If
    End Set
  End Property

  <Category("Dms")>
  <Browsable(True)>
  <Description("Text shown in text box")>
  Public Overrides Property Text() As String
    Get
      ' Returns an empty string when there is no data object, no record name or Amc is 0. Read
      ' errors are swallowed below.
      If IsNothing(m_DmsControl) Or m_DmsRecordName = "" Or Amc = 0 Then Return ""
      Try
        Return m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)
      Catch
        Return String.Empty
      End Try
    End Get
    Set(ByVal value As String)
      If Not IsNothing(m_DmsControl) Then
        ' Me.Refresh is this class's Refresh, which rebuilds the box text from Description.
        m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = value
        Me.Refresh()
      End If
    End Set
  End Property

  <Category("Dms")>
  <Browsable(False)>
  Public ReadOnly Property Description() As String
    Get
      If IsNothing(m_DmsControl) Then Return "Account Name"
      If m_DmsRecordName = "" Or m_Amc = 0 Then Return "Account Name"

      ' The account record is re-read only when the stored number differs from SelectedAccount, so
      ' repeated refreshes reuse the last lookup. NoEvents is True only during the read. A
      ' RefreshData raised here calls Refresh, which returns at once while a Refresh runs.
      If Not m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = SelectedAccount Then
        m_DmsControl.NoEvents = True
        ' The lookup record's name includes the control's Name, so each control on a form keeps
        ' its own lookup. The key is the company number followed by the stored account number.
        m_DmsControl.createrecord("Lookup_AccountName" & Name, FileName, User.CompanyNo & m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc), clsDmsData.ReadAction.ReadRecord)
        SelectedAccount = m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)
        m_DmsControl.NoEvents = False
      Else
        ' The stored number is unchanged, so no read is needed. Only make sure a lookup record
        ' exists, creating an empty one if not.
        If Not m_DmsControl.RecordExists("Lookup_AccountName" & Name) Then
          m_DmsControl.createrecord("Lookup_AccountName" & Name, FileName, "", clsDmsData.ReadAction.CreateRecordOnly)
        End If
      End If

      ' An empty stored number clears the lookup so an old name is not shown.
      If m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = "" Then m_DmsControl.resetrecord("Lookup_AccountName" & Name)
      If m_DmsControl.data("Lookup_AccountName" & Name, 1) = "" Then Return ""
      ' For example, stored "0042" with field 1 "North Garage" gives "0042-North Garage". An empty
      ' name gives "" instead, which btnSearch_Click treats as not found.
      Return m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) & "-" & m_DmsControl.data("Lookup_AccountName" & Name, 1)

    End Get
  End Property

#End Region

#Region " Standard Methods"

  ''' <summary>
  ''' Exposes the lookup record last read by Description, so it is current only after Description or
  ''' Refresh has run.
  ''' </summary>
  Public ReadOnly Property AccountRecord As PrideRel.DynamicArray
    Get
      Return m_DmsControl.record("Lookup_AccountName" & Name)
    End Get
  End Property

  Private _refreshing As Boolean = False
  Public Function Refresh() As Object
    ' Guards against re-entry, because reading Description can raise RefreshData, which calls
    ' Refresh again.
    If _refreshing Then Return Nothing
    _refreshing = True
    Try
      Me.TextBox1.Text = Me.Description
    Finally
      _refreshing = False
    End Try
    ' Repaints the control after the text has been rebuilt.
    MyBase.Refresh()
    Return Nothing
  End Function
#End Region

  Private Sub m_DmsControl_RefreshData() Handles m_DmsControl.RefreshData
    Refresh()
  End Sub

  ' Method to resize the controls based on the enabled state
  Private Sub resizeboxes()
    If m_Enabled Then
      TextBox1.Size = Size
      ' Leaves a 25-pixel gap before the button. For example, width 200 and button 23 give a text
      ' width of 152 and a button left of 177.
      TextBox1.Width = Me.Width - 25 - btnSearch.Width
      btnSearch.Left = Me.Width - btnSearch.Width
    Else
      ' When disabled, the button is hidden and the text box takes the whole size.
      btnSearch.Visible = False
      TextBox1.Size = Size
    End If
  End Sub

  ' Event handler for the Leave event of the control
  Private Sub DmsTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
    ' Restores the number-and-name text that TextBox1_Enter cleared.
    Me.Refresh()
    resizeok = True
  End Sub

#Region " Account Selected Event "
  ' Event handler for the btnSearch Click event
  Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
    If Not IsNothing(m_DmsControl) Then
      NewText = True
      ' Only plain numbers shorter than five characters are tried as a direct entry. Anything else
      ' goes straight to the search dialog.
      If IsNumeric(TextBox1.Text) And TextBox1.Text <> "" And TextBox1.Text.Length < 5 Then
        Dim value As String = TextBox1.Text
        Dim savedvalue As String = m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)
        Dim length As Integer = TextBox1.Text.Length
        Dim formatText As String = String.Empty
        For f As Integer = 1 To length
          formatText &= "0"
        Next
        ' Length is at most 4 here, so the format is always "0000". For example, "42" is stored as
        ' "0042".
        If formatText.Length <= 4 Then formatText = "0000"
        Try
          m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = Format(CLng(TextBox1.Text), formatText)
        Catch
          ' If the conversion fails, the raw text is stored unchanged.
          m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = TextBox1.Text
        End Try
        ' Description re-reads the account for the new number. An empty result means no name was
        ' found, so the typed text is put back and used as the dialog's search text.
        If Description = "" Then
          TextBox1.Text = value
        Else
          RaiseEvent AccountSelected()
          Exit Sub
        End If
      End If

      ' The dialog is limited by the account type and by whether all companies are searched. Its
      ' choice is written through the Text setter, which also refreshes the box.
      Dim AccountSearch As New frmAccountSearch(Type, _AllCompanies)
      If TextBox1.Text <> "" Then AccountSearch.SearchText = TextBox1.Text
      If AccountSearch.ShowDialog() = DialogResult.OK Then
        Me.Text = AccountSearch.AccountNo
        RaiseEvent AccountSelected()
      End If
      AccountSearch.Dispose()
      AccountSearch = Nothing
    End If
  End Sub
#End Region

#Region " Text Box Selected Events "

  ' Handles the Enter event of TextBox1
  Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Enter
    ' Clears the box on entry so the user types a fresh number. The number and name come back when
    ' the control is left.
    TextBox1.Text = ""
    TextBox1.BackColor = Color.LemonChiffon
  End Sub

  ' Handles the Leave event of TextBox1
  Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Leave
    TextBox1.BackColor = Color.White
    ' Runs a search only if a key was pressed since the last search or store.
    If Not NewText Then btnSearch.PerformClick()
  End Sub

  ' Event handler for the KeyDown event of the control
  Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
    ' The first key after a search or store clears any leftover text.
    If NewText Then
      TextBox1.Text = ""
      NewText = False
    End If
    If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.LineFeed Or e.KeyCode = Keys.Tab Then
      ' Enter, line feed or Tab on a non-empty box starts the same lookup as the button.
      If TextBox1.Text <> "" Then btnSearch.PerformClick()
    End If
  End Sub
#End Region

#Region " Control Methods"
  ''' <summary>
  ''' The stored number for which Description last read the lookup record.
  ''' </summary>
  Private SelectedAccount As String

  ' Handles the Load event of DmsAccountList
  Private Sub DmsAccountList_Load(sender As Object, e As EventArgs) Handles Me.Load
    setcolors()
  End Sub

  ' Handles the GotFocus event of DmsAccountList
  Private Sub DmsAccountList_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
    ' Passes focus on to the text box, because the control itself has nothing to type into.
    TextBox1.Focus()
  End Sub

  ' Handles the EnabledChanged event of DmsAccountList
  Private Sub DmsAccountList_EnabledChanged(sender As Object, e As EventArgs) Handles Me.EnabledChanged
    setcolors()
  End Sub
  ' Sets the colors of the control based on the enabled state
  Private Sub setcolors()
    TextBox1.BackColor = Color.White
    TextBox1.ForeColor = Color.FromArgb(37, 57, 91)
    ' Enabled here is the shadowed property, so the look follows m_Enabled, although this runs on
    ' the base EnabledChanged event.
    If Not Enabled Then
      TextBox1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
      btnSearch.Visible = False
    Else
      TextBox1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
      btnSearch.Visible = True
    End If
  End Sub

#End Region

End Class
