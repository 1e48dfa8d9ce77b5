' A DevExpress lookup editor that binds one field of a record held by a clsDmsData object to a
' list of choices. The choices come either from static Description and Value arrays, or from a
' server reply fetched through CallProg "WIN.GET.LOOKUP", which can be cached as a text file under
' the local application data folder. Most property setters call RefreshData. RefreshData rebuilds
' the bound list only when the record name, item name, static list length or LookupAmc differs
' from its last snapshot, and then calls RefreshItem to select the row whose Id matches the
' field's current value. Selections flow back through CommitChange, which writes the chosen Id
' into the field and raises Changed and DmsChanged unless the data object's NoEvents flag is set.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports System.IO
Imports System.ComponentModel
Imports Extensions.[Global]
Imports PrideRel
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Net.Http.Headers

''' <summary>
''' DefaultEvent makes the Windows Forms designer attach a DmsChanged handler when the control is
''' double-clicked.
''' </summary>
<DefaultEvent("DmsChanged")>
Public Class DmsLookup
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements IDmsControl
    ''' <summary>
    ''' When True, CommitChange skips its whole body, so nothing is written to the bound field and
    ''' no events are raised.
    ''' </summary>
    Private _suppressClear As Boolean = False


    ''' <summary>
    ''' Row type bound to the lookup editor. RefreshData sets Id as both ValueMember and KeyMember
    ''' and Description as DisplayMember, so the field stores Id while the user sees Description.
    ''' </summary>
    Private Class DataStore
        Dim _Id As String
        Public Property Id() As String
            Get
                Return _Id
            End Get
            Set(ByVal value As String)
                _Id = value
            End Set
        End Property

        Dim _Description As String
        Public Property Description() As String
            Get
                Return _Description
            End Get
            Set(ByVal value As String)
                _Description = value
            End Set
        End Property


        ''' <summary>
        ''' Used by RefreshData and RefreshItem, which fill Id and Description one at a time.
        ''' </summary>
        Public Sub New()

        End Sub

        ''' <summary>
        ''' Used for static lists, where a LookupItem's Value becomes the row's Id.
        ''' </summary>
        Public Sub New(Id1 As String, Description1 As String)
            Id = Id1
            Description = Description1
        End Sub
    End Class

    ''' <summary>
    ''' One entry of the static list. The Description and Value arrays are two views over the same
    ''' array of these items, paired by index.
    ''' </summary>
    Public Class LookupItem
        Dim _Description As String

        Public Property Description() As String
            Get
                Return _Description
            End Get
            Set(ByVal value As String)
                _Description = value
            End Set
        End Property

        Dim _Value As String
        Public Property Value() As String
            Get
                Return _Value
            End Get
            Set(ByVal value As String)
                _Value = value
            End Set
        End Property
    End Class
#Region "Implements IDmsControl"
#Region "Declarations"

    ''' <summary>
    ''' Changed and DmsChanged are always raised together, after a commit or after Button1 creates a
    ''' new line.
    ''' </summary>
    Public Event Changed()
    Public Event DmsChanged()

#End Region

    ''' <summary>
    ''' Read in the constructor to decide whether SetCompanyNo runs.
    ''' </summary>
    Public Property IsCompany As Boolean

    <Category("Static Lookup"), Browsable(True), System.ComponentModel.Description("List of Descriptions")>
    Public Property Description() As String()
        Get
            ' Builds an array the length of the shared list from each item's Description. If the
            ' list is Nothing, reading Length throws and the getter returns Nothing.
            Dim items() As String
            Dim myItem As LookupItem
            Dim index As Integer
            Try
                ReDim items(_lookupItemList.Length - 1)
                For Each myItem In _lookupItemList
                    Try
                        items(index) = myItem.Description
                    Catch ex As Exception
                        clsDmsData.DmsMsgbox("We hit this error!", MsgBoxStyle.OkOnly, Nothing)
                    End Try
                    index += 1
                Next
                Return items
            Catch ex As Exception
                Return Nothing
            End Try
        End Get
        Set(ByVal value As String())
            ' Resizes the shared list to the incoming length and writes each Description by
            ' position. Values already set stay on their items, so setting Description and Value
            ' in either order pairs them by index. For example, a list of 3 given 2 descriptions
            ' is cut to 2 items, and the third item's Value is lost.
            Dim s As String
            Dim index As Integer
            If Not IsNothing(value) Then
                Try
                    Try
                        If IsNothing(_lookupItemList) Then
                            ' On the first assignment, every slot gets a fresh item.
                            ReDim _lookupItemList(value.Length - 1)
                            For x As Integer = 0 To value.Length - 1
                                _lookupItemList(x) = New LookupItem
                            Next
                        Else
                            ' ReDim Preserve keeps the existing LookupItem objects, so only slots
                            ' added by growing the array need new items.
                            ReDim Preserve _lookupItemList(value.Length - 1)
                            For x As Integer = 0 To value.Length - 1
                                If IsNothing(_lookupItemList(x)) Then
                                    _lookupItemList(x) = New LookupItem
                                End If
                            Next
                        End If
                    Catch ex As Exception
                        LogError("Cant redim m_lookupitemlist")
                    End Try
                    ' index starts at 0, the Integer default, so the strings map one to one onto
                    ' list positions.
                    For Each s In value
                        If IsNothing(_lookupItemList(index)) Then
                            _lookupItemList(index) = New LookupItem
                        End If
                        _lookupItemList(index).Description = s
                        index += 1
                    Next
                Catch ex As Exception
                    LogError("Err (setDescription): " & Err.Description)
                End Try
                ' A change in list length makes RefreshData rebuild the static data source.
                RefreshData()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mirrors Description, but fills each item's Value, which becomes the row Id and the text
    ''' written into the bound field.
    ''' </summary>
    <Category("Static Lookup"), Browsable(True), System.ComponentModel.Description("List of Values")>
    Public Property Value() As String()
        Get
            Dim items() As String
            Dim myItem As LookupItem
            Dim index As Integer
            Try
                ReDim items(_lookupItemList.Length - 1)
                For Each myItem In _lookupItemList
                    items(index) = myItem.Value
                    index += 1
                Next
                Return items
            Catch ex As Exception
                Return Nothing
            End Try
        End Get
        Set(ByVal value As String())
            Dim s As String
            Dim index As Integer
            If Not IsNothing(value) Then
                Try
                    Try
                        If IsNothing(_lookupItemList) Then
                            ReDim _lookupItemList(value.Length - 1)
                            For x As Integer = 0 To value.Length - 1
                                _lookupItemList(x) = New LookupItem
                            Next
                        Else
                            ReDim Preserve _lookupItemList(value.Length - 1)
                            For x As Integer = 0 To value.Length - 1
                                If IsNothing(_lookupItemList(x)) Then
                                    _lookupItemList(x) = New LookupItem
                                End If
                            Next
                        End If
                    Catch ex As Exception
                    End Try
                    For Each s In value
                        If IsNothing(_lookupItemList(index)) Then
                            _lookupItemList(index) = New LookupItem
                        End If
                        _lookupItemList(index).Value = s
                        index += 1
                    Next
                Catch ex As Exception
                    clsDmsData.DmsMsgbox("Err (setValue) : " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
                End Try
                ' Passing True makes RefreshData rebuild and re-select, so the current field value
                ' is matched against the new Ids.
                RefreshData(True)
            End If
        End Set
    End Property

    ''' <summary>
    ''' RefreshItem writes this value into the bound field whenever that field is empty.
    ''' </summary>
    Public Property DefaultValue() As String
        Get
            Return _defaultValue
        End Get
        Set(ByVal value As String)
            _defaultValue = value
            If IsNullOrEmpty(_defaultValue) Then
                ' Setting an empty default also clears any current selection in the editor.
                txtLookup.ItemIndex = -1
            End If
            RefreshData()
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the property grid. Assigning Nothing is ignored, so this property cannot detach
    ''' the data object once it is set.
    ''' </summary>
    <Browsable(False)>
    Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return DmsControl
        End Get
        Set(ByVal value As clsDmsData)
            If Not IsNothing(value) Then
                DmsControl = value
                RefreshData()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Shadows the base Enabled so the editor and Button1 follow it directly. The text colours are
    ''' reset whatever the new state is.
    ''' </summary>
    Public Shadows Property Enabled() As Boolean
        Get
            Return _enabled
        End Get
        Set(ByVal value As Boolean)
            _enabled = value
            txtLookup.Enabled = _enabled
            Button1.Enabled = _enabled
            RefreshData()
            txtLookup.BackColor = System.Drawing.Color.White
            txtLookup.ForeColor = System.Drawing.Color.Blue
        End Set
    End Property

    ''' <summary>
    ''' A new record name differs from the snapshot RefreshData keeps, so the next call rebuilds the
    ''' list.
    ''' </summary>
    Public Property DmsRecordName() As String
        Get
            Return _dmsRecordName
        End Get
        Set(ByVal value As String)
            _dmsRecordName = value
            _populated = False
            _itemUpdatedIndex = "refresh"
            RefreshData()
        End Set
    End Property

    ''' <summary>
    ''' Stored as an Integer and exposed as a String. For example, "5" stores 5. A non-numeric
    ''' string such as "" makes CInt throw after IsLoaded has already been cleared, so the stored
    ''' number stays unchanged.
    ''' </summary>
    Public Property LookupAmc() As String
        Get
            Return CStr(_lookupAmc)
        End Get
        Set(ByVal value As String)
            IsLoaded = False
            _itemUpdatedIndex = String.Empty
            _lookupAmc = CInt(value)
            _populated = False
            _itemUpdatedIndex = "refresh"
            RefreshData()
        End Set
    End Property

    ''' <summary>
    ''' Appends the company number when one is set and the name contains a dot. For example,
    ''' "VAT.RATES" with company "2" gives "VAT.RATES.2". A name with no dot makes LastIndexOf
    ''' return -1, so Substring throws and the raw name is returned. A Nothing name also lands in
    ''' the Catch and comes back as Nothing.
    ''' </summary>
    Public Property LookupItemName() As String
        Get
            Try
                If Not IsNullOrEmpty(_companyNo) AndAlso Not IsNullOrEmpty(_lookupItemName.Substring(_lookupItemName.LastIndexOf("."))) Then
                    Return _lookupItemName & "." & _companyNo
                Else
                    Return _lookupItemName
                End If
            Catch ex As Exception
                Return _lookupItemName
            End Try
        End Get
        Set(ByVal value As String)
            ' Stores the raw name; only the getter adds the company suffix. RefreshData compares
            ' the suffixed name, but sends the raw one to the server.
            _lookupItemName = value
            IsLoaded = False
            _populated = False
            _itemUpdatedIndex = "refresh"
            RefreshData()
        End Set
    End Property

    Public Property LookupFileName() As String
        Get
            Return _lookupFileName
        End Get
        Set(ByVal value As String)
            _lookupFileName = value
            IsLoaded = False
            _populated = False
            _itemUpdatedIndex = "refresh"
            RefreshData()
        End Set
    End Property

    ''' <summary>
    ''' Sent as field 4 of the server request and made part of the cache file name. The setter does
    ''' not call RefreshData, and RefreshData does not compare this value, so a change takes effect
    ''' only on a rebuild triggered by RefreshData(True) or by another compared value.
    ''' </summary>
    Public Property LookupData() As String
        Get
            Return _lookupData
        End Get
        Set(ByVal value As String)
            _lookupData = value
            IsLoaded = False
            _populated = False
            _itemUpdatedIndex = "refresh"
        End Set
    End Property

    'Datafield for this control
    Public Property Amc() As Integer
        Get
            Return _amc
        End Get
        Set(ByVal value As Integer)
            _amc = value
            RefreshData()
        End Set
    End Property

    'Item in an Array for a composite control
    Public Property Vmc() As Integer
        Get
            Return _vmc
        End Get
        Set(ByVal value As Integer)
            _vmc = value
            RefreshData()
        End Set
    End Property

    'Definition (sub fields) for a field in a Sub filed(i.e field 2, subvalue5) normally not used.
    Public Property Svmc() As Integer
        Get
            Return _svmc
        End Get
        Set(ByVal value As Integer)
            _svmc = value
            RefreshData()
        End Set
    End Property

    ''' <summary>
    ''' When False, Button1 is hidden and the editor takes the full width. RefreshData turns this
    ''' off whenever it builds a static list.
    ''' </summary>
    Public Property AllowCreate() As Boolean
        Get
            Return _allowCreate
        End Get
        Set(ByVal value As Boolean)
            _allowCreate = value
            ResizeControl()
            RefreshData()
        End Set
    End Property

    ''' <summary>
    ''' The text currently displayed in the editor. SelectedText instead holds the text captured at
    ''' the last commit or the last create.
    ''' </summary>
    Public ReadOnly Property SelectedItem() As String
        Get
            Try
                Return txtLookup.Text
            Catch ex As Exception
                Return String.Empty
            End Try
        End Get
    End Property

    Public ReadOnly Property SelectedText() As String
        Get
            Return _selectedText
        End Get
    End Property

#End Region
    ''' <summary>
    ''' CommitChange ignores edits until this is True, so selection changes made while the list is
    ''' being rebuilt are not written back to the field.
    ''' </summary>
    Public IsLoaded As Boolean = False

    ''' <summary>
    ''' Shared backing store for the Description and Value properties. The two properties resize it
    ''' independently.
    ''' </summary>
    Private _lookupItemList As LookupItem()

    Private _dmsRecordName As String

    ''' <summary>
    ''' WithEvents lets DmsControl_RefreshData handle the data object's RefreshData event.
    ''' </summary>
    Private WithEvents DmsControl As clsDmsData
    Private _lookupAmc As Integer

    Private _lookupItemName As String
    Private _lookupFileName As String = "PROFILE.TABLES"
    Private _lookupData As String = ""
    Private _companyNo As String
    Private _amc As Integer
    Private _vmc As Integer = 0
    Private _svmc As Integer = 0
    Private _itemUpdatedIndex As String

    Private _allowCreate As Boolean = True
    Private _sorted As Boolean = True

    Private _value As String

    Private _enabled As Boolean = True
    Private _has_Focus As Boolean = False
    Private _refreshed As Boolean = False
    Private _defaultValue As String

    ''' <summary>
    ''' Set by RefreshItem while it moves ItemIndex. CommitChange exits while this is True, so
    ''' positioning the editor does not write back into the field.
    ''' </summary>
    Private _noListBoxUpdate As Boolean = False

    Private _dt As DataTable
    Private _ds As DataSet
    Private _dv As DataView



    Private _selectedText As String
    Private _manualEdit As Boolean = False
    Private _manualText As String
    Private _populated As Boolean = False

    ' _CacheResults: the backing field of the auto property CacheResults below.

    Private _lastSelectedIndex As String = ""

    ''' <summary>
    ''' The list bound to the editor. Each rebuild replaces it with a new List rather than clearing
    ''' it.
    ''' </summary>
    Private dataList As New List(Of DataStore)

#Region "Functions"
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        If IsCompany = True Then
            SetCompanyNo()
        End If
        ' Add any initialization after the InitializeComponent() call.

    End Sub

#Region "Control Design"
    Private Function GetCompanyNumber() As String
        Return DmsUser.CompanyNo
    End Function

    ''' <summary>
    ''' Reads record "VAT.RATES.&lt;company&gt;" from the PARAMETERS file. The company suffix is
    ''' added to the lookup item name only when field 1 of that record has a value.
    ''' </summary>
    Private Sub SetCompanyNo()
        _companyNo = GetCompanyNumber()
        Dim DmsData As New clsDmsData
        DmsData.createrecord("VatRates", "PARAMETERS", "VAT.RATES." & _companyNo, clsDmsData.ReadAction.ReadRecord)
        'if we get a value with for this key set the lookup
        If IsNullOrEmpty(DmsData.data("VatRates", 1, 0, 0)) = False Then
            If IsNullOrEmpty(_lookupItemName.Substring(_lookupItemName.LastIndexOf("."))) = False Then
                LookupItemName = _lookupItemName & "." & _companyNo
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reacts to a refresh broadcast by the data object. An empty record name in the broadcast
    ''' means every lookup refreshes, and any error is swallowed.
    ''' </summary>
    Private Sub DmsControl_RefreshData(sendRecordName As String) Handles DmsControl.RefreshData
        Try
            If (Me.DmsRecordName = sendRecordName Or sendRecordName = "") Then
                RefreshData()
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub DMSLookup_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize
        ResizeControl()
    End Sub

    ''' <summary>
    ''' Lays out the editor inside Panel1. Without create, the editor fills the control less 2
    ''' pixels. With create, 37 pixels are left on the right for Button1, which is shown only while
    ''' the control has focus. For example, width 200 gives an editor 163 wide and the button at x
    ''' 170.
    ''' </summary>
    Private Sub ResizeControl()
        Try
            If (_allowCreate = False) Then
                Button1.Visible = False
                txtLookup.Size = New System.Drawing.Size(Me.Size.Width - 2, Me.Size.Height - 2)
                Panel1.Size = New System.Drawing.Size(txtLookup.Size.Width + 2, txtLookup.Size.Height + 2)

            Else  'we render differently when create is on
                If _has_Focus = True Then
                    Button1.Visible = True
                Else
                    Button1.Visible = False
                End If

                txtLookup.Size = New System.Drawing.Size(Me.Size.Width - 37, Me.Size.Height)
                Panel1.Size = New System.Drawing.Size(txtLookup.Size.Width + 2, txtLookup.Size.Height + 2)
                Button1.Location = New System.Drawing.Point(txtLookup.Size.Width + 7, 0)
            End If

            txtLookup.Location = New System.Drawing.Point(1, 1)
            Panel1.Location = New System.Drawing.Point(0, 0)
            ' Called on every resize and focus change. RefreshData rebuilds nothing unless a
            ' compared value has changed.
            RefreshData()
        Catch ex As Exception
            LogError("DmsLookup_ResizeControl - Error: " & ex.Message)
        End Try
    End Sub

#End Region
    Private Sub LogError(ByVal msg As String)
    End Sub

    ''' <summary>
    ''' Focus entering shows Button1 when create is allowed; leaving hides it again through OnLeave.
    ''' </summary>
    Protected Overrides Sub OnEnter(e As EventArgs)
        MyBase.OnEnter(e)
        _has_Focus = True
        ResizeControl()

    End Sub

    Protected Overrides Sub OnLeave(e As EventArgs)
        MyBase.OnLeave(e)
        _has_Focus = False
        ResizeControl()
    End Sub

    ''' <summary>
    ''' The cache file name, without folder or extension, shared by the fill and Button1's delete.
    ''' </summary>
    Private Function CacheName() As String
        Dim dc As String = _lookupFileName.ToString() & "-" & _lookupItemName.ToString() & "-" & _lookupAmc.ToString()
        ' Characters that are not valid in file names split LookupData, and the pieces are
        ' rejoined with "_". For example, "A/B" becomes "A_B", so the result is always a usable
        ' file name. A Nothing file or item name makes ToString throw.
        If Not IsNullOrEmpty(_lookupData) Then dc &= "-" & String.Join("_", _lookupData.Split(Path.GetInvalidFileNameChars()))
        Return dc
    End Function

    ''' <summary>
    ''' Asks the user for a new lookup line. InputBox returns an empty string on Cancel, which skips
    ''' everything. The request record carries the file, item, LookupAmc and the new text in fields
    ''' 1 to 4, and is passed to "WIN.LOOKUP.ADD.LINE".
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim s1 As String

        Try
            s1 = InputBox("New Field", "Create")
            If Not IsNullOrEmpty(s1) Then
                _selectedText = s1
                DmsControl.CreateRecordOnly("IntLookup*" & Me.Name)
                DmsControl.data("IntLookup*" & Me.Name, 1, 0, 0) = _lookupFileName
                DmsControl.data("IntLookup*" & Me.Name, 2, 0, 0) = _lookupItemName
                DmsControl.data("IntLookup*" & Me.Name, 3, 0, 0) = _lookupAmc
                DmsControl.data("IntLookup*" & Me.Name, 4, 0, 0) = s1
                DmsControl.CreateRecordOnly("tmpLookup*" & Me.Name)
                DmsControl.record("tmpLookup*" & Me.Name) = DmsControl.CallProg("WIN.LOOKUP.ADD.LINE", DmsControl.record("IntLookup*" & Me.Name))
                ' The numeric first field of the reply becomes the bound field's value, so the
                ' forced refresh below selects the newly added line.
                DmsControl.data(_dmsRecordName, _amc, _vmc, _svmc) = DmsControl.datanumeric("tmpLookup*" & Me.Name, 1, 0, 0)

                ' The cached reply no longer lists the new line, so it is deleted before the
                ' rebuild fetches a fresh list from the server.
                If (Me.CacheResults) Then
                    Dim dc As String = CacheName()
                    If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache\" & dc & ".cache") Then
                        'Delete Cache and recreate
                        File.Delete(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache\" & dc & ".cache")
                    End If
                End If
                IsLoaded = False
                _itemUpdatedIndex = "refresh"
                ' refreshNeeded in RefreshData starts from this argument, so True forces a full
                ' rebuild even though no compared value changed.
                RefreshData(True)

                RaiseEvent Changed()
                RaiseEvent DmsChanged()

            End If

        Catch ex As Exception
            LogError("DmsLookup_Button1_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsLookup_Enter(sender As Object, e As EventArgs) Handles MyBase.Enter
        ' This routine comit the current 
        Me.txtLookup.Focus()
    End Sub

    ''' <summary>
    ''' Highlights the editor while it has focus; LostFocus restores the white background.
    ''' </summary>
    Private Sub TxtLookup_GotFocus(sender As Object, e As EventArgs) Handles txtLookup.GotFocus
        txtLookup.BackColor = System.Drawing.Color.LightSkyBlue
    End Sub
    ''' <summary>
    ''' NoEvents is set around the commit, so CommitChange still writes the field but skips
    ''' RefreshControls and the Changed and DmsChanged events. NoEvents is reset to False
    ''' afterwards, not to its previous value.
    ''' </summary>
    Public Overridable Sub TxtLookup_LostFocus(sender As Object, e As EventArgs) Handles txtLookup.LostFocus
        ' comit any change
        If Not (IsNothing(DmsControl)) Then

            DmsControl.NoEvents = True

            CommitChange()

            DmsControl.NoEvents = False

            txtLookup.BackColor = System.Drawing.Color.White

            ' clear selection
            txtLookup.SelectionLength = 0
            txtLookup.SelectionStart = 0
        End If
    End Sub

    ''' <summary>
    ''' Runs on every layout pass. RefreshData rebuilds only on a change, but it re-runs RefreshItem
    ''' whenever a data source is bound.
    ''' </summary>
    Private Sub DmsLookup_Layout(sender As Object, e As LayoutEventArgs) Handles MyBase.Layout
        ' refresh the items incase the theme changes.
        RefreshData()
        txtLookup.ForeColor = System.Drawing.Color.Blue
    End Sub

    ''' <summary>
    ''' Commits only when the whole text or none of it is selected. A partial autocomplete
    ''' highlight, where only part of the text is selected, does not write the field.
    ''' </summary>
    Public Overridable Sub TxtLookup_EditValueChanged(sender As Object, e As EventArgs) Handles txtLookup.EditValueChanged
        ' comit any changes
        If txtLookup.SelectedText = txtLookup.Text Or txtLookup.SelectedText = "" Then
            CommitChange()
        End If
    End Sub

    Private Sub DmsLookup_FontChanged(sender As Object, e As EventArgs) Handles MyBase.FontChanged
        Dim screenWidth As Integer = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
        ' Define scale factor

        If screenWidth > 1920 Then
            Dim scaleFactor As Double = screenWidth / 1366

            Dim scaledFontSize As Single = Me.Font.Size * scaleFactor
            Dim scaledFont As New Font(Me.Font.FontFamily, scaledFontSize, FontStyle.Regular)
        End If

    End Sub

    ''' <summary>
    ''' Tab is ignored because focus is leaving and LostFocus commits. Up and Down step ItemIndex by
    ''' one, which raises EditValueChanged and so commits through that handler.
    ''' </summary>
    Private Sub TxtLookup_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtLookup.KeyUp
        Try
            If e.KeyCode = Keys.Tab Then Exit Sub
            If e.KeyCode = Keys.Up Then
                txtLookup.ItemIndex -= 1
            End If
            If e.KeyCode = Keys.Down Then
                txtLookup.ItemIndex += 1
            End If
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.LineFeed Then
                If Not IsNullOrEmpty(_manualText) Then
                    CommitChange()
                End If
            End If
        Catch ex As Exception
            LogError("DmsLookup_txtLookup_KeyUp - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the selected row's Id into the bound field and records the displayed text. With a
    ''' static list, a missing selection makes v.Id throw; the error is logged and nothing is
    ''' written. With a server list and ItemIndex -1, nothing is written, but the events below still
    ''' fire.
    ''' </summary>
    Protected Overridable Sub CommitChange()
        If _suppressClear = False Then
            Try
                ' Exits during RefreshItem's positioning (_noListBoxUpdate) and before the first
                ' successful build (IsLoaded False).
                If (_noListBoxUpdate = True) OrElse IsLoaded = False Then Exit Sub

                If IsNullOrEmpty(_lookupItemName) Then
                    Try
                        If Not (IsNothing(_lookupItemList)) Then
                            _refreshed = False
                            Dim v As DataStore = txtLookup.GetSelectedDataRow()
                            DmsControl.data(_dmsRecordName, _amc, _vmc, _svmc) = v.Id
                            _selectedText = _lookupItemList(txtLookup.ItemIndex).Description
                            _refreshed = True
                        End If
                    Catch ex As Exception
                        LogError("DmsLookup_CommitChange - Error: " & ex.Message)
                    End Try
                Else
                    If Not txtLookup.ItemIndex = -1 Then

                        ' Rows may be DataRowView, from PopulateLookupAsync's DataView, or
                        ' DataStore, from RefreshData's list. Each type supplies the Id in its own
                        ' way, so both are checked.
                        If txtLookup.GetSelectedDataRow().GetType() = GetType(System.Data.DataRowView) Then
                            Dim item As System.Data.DataRowView = CType(txtLookup.GetSelectedDataRow(), System.Data.DataRowView)
                            DmsControl.data(_dmsRecordName, _amc, _vmc, _svmc) = item(0)
                        End If
                        If txtLookup.GetSelectedDataRow().GetType() = GetType(DataStore) Then
                            Dim item As DataStore = CType(txtLookup.GetSelectedDataRow(), DataStore)
                            DmsControl.data(_dmsRecordName, _amc, _vmc, _svmc) = item.Id
                        End If
                        _selectedText = txtLookup.Text()
                    End If

                End If

                ' The integer index is stored in a String field through VB's implicit conversion.
                _lastSelectedIndex = txtLookup.ItemIndex

                ' Raises the base control's Validated event before the change is broadcast.
                MyBase.OnValidated(New System.EventArgs())
                ' Only when events are allowed does the data object refresh its other controls and
                ' this control raise its events.
                If DmsControl.NoEvents = False Then
                    DmsControl.RefreshControls()
                    RaiseEvent Changed()
                    RaiseEvent DmsChanged()
                End If
            Catch ex As Exception
                LogError("DmsLookup_CommitChange - Error: " & ex.Message)

            End Try

            _manualEdit = False
        End If
    End Sub

    ''' <summary>
    ''' Moves the editor to the row whose Id equals the bound field's value. It returns early
    ''' without a data object, record name, list source, bound data source or a non-zero Amc.
    ''' </summary>
    Public Sub RefreshItem()

        Try

            If IsNothing(DmsControl) Then Exit Sub

            If (IsNullOrEmpty(_dmsRecordName)) Then Exit Sub

            If IsNullOrEmpty(_lookupItemName) And IsNullOrEmpty(_lookupItemName) And IsNothing(_lookupItemList) Then
                Exit Sub
            End If

            If (IsNothing(txtLookup.Properties.DataSource)) Then
                Exit Sub
            End If
            If _amc = 0 Then Exit Sub

            ' If the value is empty then check the default value
            If IsNullOrEmpty(_defaultValue) = False AndAlso IsNullOrEmpty(DmsControl.data(_dmsRecordName, _amc, _vmc, _svmc)) = True Then
                ' The caller's NoEvents value is saved and restored, so writing the default raises
                ' no data events and leaves the flag as it found it.
                Dim n As Boolean = DmsControl.NoEvents
                DmsControl.NoEvents = True
                DmsControl.data(_dmsRecordName, _amc, _vmc, _svmc) = _defaultValue
                DmsControl.NoEvents = n

            End If

            Try
                If _populated = False Then
                    Dim z As String = _dmsRecordName & "." & _lookupFileName & "." & LookupItemName & "." & "0"
                Else
                    Dim z As String = _dmsRecordName & "." & ".." & dataList.Count
                End If
            Catch ex As Exception

            End Try


            ' While this is True, ItemIndex changes below do not commit back through CommitChange.
            _noListBoxUpdate = True

            If IsNullOrEmpty(_lookupItemName) Then
                Try
                    If _lookupItemList.Length > 0 Then
                        ' set the index if there is a value, otehrise clear the combo
                        If IsNullOrEmpty(DmsControl.data(_dmsRecordName, _amc, _vmc, _svmc)) = False Then

                            ' GetDataSourceRowIndex returns -1 when no row has that Id, which
                            ' clears the selection. An empty field leaves the current index
                            ' unchanged.
                            txtLookup.ItemIndex = txtLookup.Properties.GetDataSourceRowIndex("Id", DmsControl.data(_dmsRecordName, _amc, _vmc, _svmc))

                        End If
                        _noListBoxUpdate = False
                        Exit Sub
                    End If
                Catch ex As Exception
                    txtLookup.ItemIndex = -1
                End Try
                _noListBoxUpdate = False

            Else
                If (IsNullOrEmpty(_lookupFileName)) OrElse IsNullOrEmpty(_lookupItemName) OrElse _lookupAmc = 0 Then
                    _noListBoxUpdate = False
                    txtLookup.ItemIndex = -1
                    txtLookup.Refresh()
                    Exit Sub
                End If


                Dim updatedDescription = DmsControl.data(_dmsRecordName, _amc, _vmc, _svmc)

                ' Server-list Ids are numbers, so an empty or non-numeric field cannot match any
                ' row and clears the selection. For example, field "3" selects the row with Id 3.
                If IsNullOrEmpty(updatedDescription) OrElse IsNumeric(updatedDescription) = False Then
                    txtLookup.ItemIndex = -1

                Else
                    Dim dataItem As DataStore = New DataStore()
                    Try
                        dataItem.Id = updatedDescription
                        txtLookup.ItemIndex = txtLookup.Properties.GetDataSourceRowIndex("Id", updatedDescription)
                    Catch x As Exception
                        txtLookup.ItemIndex = -1

                    End Try


                End If

                _noListBoxUpdate = False

                ' Only the server branch marks the control loaded here. For static lists,
                ' RefreshData sets IsLoaded.
                IsLoaded = True
            End If


            ' With more than one column, column 0 is hidden so only the description shows in the
            ' dropdown.
            If txtLookup.Properties.Columns.Count > 1 Then
                txtLookup.Properties.Columns(0).Visible = False
            End If

        Catch ex As Exception
            LogError("DmsLookup_RefreshItem - Error: " & ex.Message)

        End Try


    End Sub
    ''' <summary>
    ''' Snapshot of the values used at the last rebuild. RefreshData compares the current values
    ''' against these to decide whether to rebuild.
    ''' </summary>
    Private _refreshedLookupUpItemName As String
    Private _refreshedDmsRecordNAme As String
    Private _refreshedLookupItemListLength As Integer
    Private _refreshedLookupAmc As Integer
    Private _refreshedData As String
    Private _refreshedAmc As Integer
    Private _refreshedVmc As Integer
    Private _refreshedSvmc As Integer

    ''' <summary>
    ''' Rebuilds the data source when needed, then re-selects the current value. It does nothing in
    ''' design mode or without a data object, record name or non-zero Amc. A blank item name with no
    ''' static list also stops it.
    ''' </summary>
    Private Sub RefreshData(Optional refreshItemValue As Boolean = False)
        If (IsNothing(DmsControl)) OrElse Me.DesignMode Then
            Exit Sub
        End If


        Try

            If IsNothing(DmsControl) Then
                If Not IsNullOrEmpty(_lookupItemName) Then
                    If Not (_populated = True) Then
                        Exit Sub
                    End If
                End If
            End If


        Catch ex As Exception
            Exit Sub
        End Try


        If _dmsRecordName = "" Then
            Exit Sub
        End If

        If _amc = 0 Then
            Exit Sub
        End If

        If _lookupItemName = "" Then
            'check if the list is still populated.
            If (IsNothing(_lookupItemList)) Then Exit Sub
        End If

        ' True from the caller forces a rebuild. Otherwise any difference from the snapshot does.
        Dim refreshNeeded As Boolean = refreshItemValue
        If _dmsRecordName <> _refreshedDmsRecordNAme Then
            refreshNeeded = True
        End If

        ' The compared name includes any company suffix, so a change of company number also forces
        ' a rebuild.
        If Me.LookupItemName <> _refreshedLookupUpItemName Then
            refreshNeeded = True
        End If

        'If data has been re-assigned or removed
        If Not (Microsoft.VisualBasic.IsNothing(_lookupItemList)) Then
            If _lookupItemList.Length <> _refreshedLookupItemListLength Then
                refreshNeeded = True
            End If
        End If
        Try

            If _lookupAmc <> _refreshedLookupAmc Then
                refreshNeeded = True
            End If

            ' Forcing this to True makes the item pass below run whenever a data source is bound,
            ' not only when the field value has changed.
            refreshItemValue = True


            If refreshNeeded = True Then
                DmsControl.NoEvents = True
                ' The snapshot is taken before building. A nested RefreshData reached through
                ' AllowCreate and ResizeControl therefore sees no change and does not rebuild
                ' again.
                _refreshedDmsRecordNAme = _dmsRecordName
                _refreshedLookupUpItemName = Me.LookupItemName
                If Microsoft.VisualBasic.IsNothing(_lookupItemList) Then
                    _refreshedLookupItemListLength = 0
                Else
                    _refreshedLookupItemListLength = _lookupItemList.Length
                End If

                _refreshedLookupAmc = _lookupAmc
                _refreshedAmc = Me.Amc
                IsLoaded = False

                ' A blank item name means a static list. Each LookupItem becomes a DataStore whose
                ' Id is its Value, create is turned off, and the server fetch is skipped through
                ' the jump below.
                If IsNullOrEmpty(_lookupItemName) Then
                    Try

                        If _lookupItemList.Length > 0 Then
                            _sorted = False

                            dataList = New List(Of DataStore)

                            For Each myItem As LookupItem In _lookupItemList
                                dataList.Add(New DataStore(myItem.Value, myItem.Description))
                            Next

                            _refreshed = True
                            AllowCreate = False
                            IsLoaded = True

                        End If

                    Catch ex As Exception

                    End Try
                    GoTo setDataSource
                End If


                ' Without a file, item or LookupAmc there is nothing to request, so the previous
                ' data source stays bound. Finally still resets NoEvents.
                If (IsNullOrEmpty(_lookupFileName)) OrElse IsNullOrEmpty(_lookupItemName) OrElse _lookupAmc = 0 Then
                    'no items.
                    Exit Sub
                End If


                dataList = New List(Of DataStore)


                DmsControl.NoEvents = True

                ' Fields 1 to 4 of the request record are the file, item, LookupAmc and
                ' LookupData. The reply goes into the "IntLookup*" record for this control's Name.
                DmsControl.CreateRecordOnly("IntLookup*" & Me.Name)
                DmsControl.CreateRecordOnly("tmp*" & Me.Name)
                DmsControl.data("tmp*" & Me.Name, 1, 0, 0) = _lookupFileName
                DmsControl.data("tmp*" & Me.Name, 2, 0, 0) = _lookupItemName
                DmsControl.data("tmp*" & Me.Name, 3, 0, 0) = _lookupAmc
                DmsControl.data("tmp*" & Me.Name, 4, 0, 0) = _lookupData

                Dim l As DynamicArray
                Dim k As Integer
                Dim bCached As Boolean = False
                ' Creates the cache folder under local application data on first use, so the read
                ' and write below have a target.
                If Not Directory.Exists(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache") Then
                    Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache")
                End If
                ' The cache file is named from file, item and LookupAmc. For example,
                ' PROFILE.TABLES, item A and LookupAmc 5 give PROFILE.TABLES-A-5.cache. A non-empty
                ' LookupData is appended to the name, so lookups differing in LookupData read
                ' separate cache files.
                Dim dc As String = CacheName()
                ' When caching is on and a file exists, its text becomes the reply record and the
                ' server call is skipped.
                If (Me.CacheResults = True) Then
                    If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache\" & dc & ".cache") Then
                        DmsControl.CreateRecordOnly("IntLookup*" & Me.Name)
                        DmsControl.record("IntLookup*" & Me.Name).StringVal = File.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache\" & dc & ".cache")
                        bCached = True
                    End If
                End If

                ' Without a cache hit, the reply comes from the server and its text is saved, so
                ' the next build with the same cache name reads the file instead.
                If bCached = False Then
                    DmsControl.record("IntLookup*" & Me.Name) = DmsControl.CallProg("WIN.GET.LOOKUP", DmsControl.record("tmp*" & Me.Name))
                    If (Me.CacheResults = True) Then
                        File.WriteAllText(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\DmsNavigator\cache\" & dc & ".cache", DmsControl.record("IntLookup*" & Me.Name).StringVal)
                    End If
                End If

                DmsControl.NoEvents = False

                l = DmsControl.record("IntLookup*" & Me.Name)
                ' DCount(1) gives the number of entries read with Extract(1, i). Each entry is one
                ' lookup line.
                k = l.DCount(1)

                Dim id As Integer = 0
                For i = 1 To k
                    Try
                        ' Entries that start with "*" and empty entries are skipped, but i still
                        ' advances, so an Id keeps the line's position in the reply. For example,
                        ' "A", "*B", "C" give Ids 1 and 3. For the two vehicle-type items, a
                        ' separate counter gives 0 and 1 instead.
                        If l.Extract(1, i).StartsWith("*") = False Then
                            If IsNullOrEmpty(l.Extract(1, i)) = False Then
                                Try
                                    Dim dRow As DataStore = New DataStore()
                                    If (Me._lookupItemName = "VEHICLE.TYPES" OrElse Me._lookupItemName = "VEHICLE.TYPES.ALL") Then
                                        dRow.Id = id
                                        id += 1
                                    Else
                                        dRow.Id = i
                                    End If
                                    dRow.Description = l.Extract(1, i)
                                    dataList.Add(dRow)
                                Catch ex As Exception
                                    clsDmsData.DmsMsgbox("err 1 - " & Err.Number & " " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
                                End Try
                            End If
                        End If
                    Catch ex As Exception
                        clsDmsData.DmsMsgbox("err 2 - " & Err.Number & " " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
                    End Try

                Next

setDataSource:
                ' A fresh repository item carries the data source and members. Assign copies its
                ' settings onto the editor's own properties.
                Dim repo As New RepositoryItemLookUpEdit()

                ' Set the DataSource
                repo.DataSource = dataList
                repo.DisplayMember = "Description"
                repo.ValueMember = "Id"
                repo.KeyMember = "Id"

                Me.txtLookup.Properties.Assign(repo)
                ' PopulateColumns builds one column per public DataStore property, and the Id
                ' column is hidden. A missing "Id" column throws, and the error is swallowed.
                Me.txtLookup.Properties.PopulateColumns()
                Try
                    If Me.txtLookup.Properties.Columns.Count > 0 Then
                        Me.txtLookup.Properties.Columns("Id").Visible = False
                    End If
                Catch ex As Exception

                End Try

                ' Column 1 is taken to be Description, with Id at index 0, so these blocks sort
                ' the dropdown by description.
                If Me._sorted = True Then
                    If Me.txtLookup.Properties.Columns.Count > 0 Then
                        Me.txtLookup.Properties.SortColumnIndex = 1
                        Me.txtLookup.Properties.Columns(1).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    End If
                    Refresh()
                End If

                If (Me._lookupItemName <> "VEHICLE.TYPES" AndAlso Me._lookupItemName <> "VEHICLE.TYPES.ALL") Then

                    If Me.txtLookup.Properties.Columns.Count > 0 Then
                        Me.txtLookup.Properties.Columns(1).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                    End If
                    Refresh()
                End If


                ' These flags mark a finished build; CommitChange starts accepting edits once
                ' IsLoaded is True.
                _refreshed = True

                IsLoaded = True
                _populated = True

            End If
            Try
                ' Empty null text means nothing shows in the editor when no row is selected.
                txtLookup.Properties.NullText = ""
            Catch ex As Exception

            End Try
            'end of renew
            If refreshItemValue = True Or _refreshedData <> DmsControl.data(Me.DmsRecordName, _amc, _vmc, _svmc) Then

                ' Records the field value and the positions used, then re-selects, but only once a
                ' data source exists.
                If Not (IsNothing(txtLookup.Properties.DataSource)) Then

                    _refreshedData = DmsControl.data(Me.DmsRecordName, _amc, _vmc, _svmc)
                    _refreshedAmc = _amc
                    _refreshedVmc = _vmc
                    _refreshedSvmc = _svmc

                    RefreshItem()

                End If

            End If

        Catch ex As Exception
            ' Clearing the item-name snapshot makes the next call differ from it and rebuild from
            ' scratch.
            _refreshedLookupUpItemName = ""
            LogError("DmsLookup_refreshdata - Error: " & ex.Message)
            DmsControl.NoEvents = False
        Finally
            ' NoEvents always ends False after a refresh, even if it was True on entry.
            DmsControl.NoEvents = False

        End Try
    End Sub
    ''' <summary>
    ''' Public way to force a full rebuild and re-selection.
    ''' </summary>
    Public Sub manualRefresh()
        RefreshData(True)
    End Sub

    ''' <summary>
    ''' Builds the list into a DataTable behind a DataView. The view is sorted by Description except
    ''' for the two vehicle-type items, and it is bound with the selection cleared. The server
    ''' request here carries three fields and no cache is used.
    ''' </summary>
    Private Sub RefreshDataOld(Optional refreshItemValue As Boolean = False)
        Try
            If (IsNothing(DmsControl)) Then
                Exit Sub
            End If

            If Me.DesignMode Then
                Exit Sub
            End If

            Try

                If IsNothing(DmsControl) Then
                    If Not IsNullOrEmpty(_lookupItemName) Then
                        If (IsNothing(_lookupItemList)) Then
                            Exit Sub
                        End If
                    End If
                End If


            Catch ex As Exception
                Exit Sub
            End Try
            Try
                If IsNothing(_lookupItemList) Then
                    _itemUpdatedIndex = _dmsRecordName & "." & _lookupFileName & "." & LookupItemName & "." & "0"
                Else
                    _itemUpdatedIndex = _dmsRecordName & "." & ".." & _lookupItemList.Length
                End If
            Catch ex As Exception
                _itemUpdatedIndex = "nothing"
                Exit Sub
            End Try
            'no items avail we need to set this.
            IsLoaded = False

            If IsNullOrEmpty(_lookupItemName) Then
                Try
                    If _lookupItemList.Length > 0 Then
                        txtLookup.Properties.DataSource.Clear()
                        For Each myItem As LookupItem In _lookupItemList
                            txtLookup.Properties.DataSource.Add(myItem.Description)
                        Next
                        _refreshed = True
                        AllowCreate = False
                        IsLoaded = True

                        Exit Sub
                    End If
                Catch

                End Try
                GoTo checkRefreshItem
            End If

            If Me.DesignMode Then
                txtLookup.Properties.DataSource.Clear()
                txtLookup.Properties.DataSource.Add(Me.DmsRecordName & "(" & _amc & "," & _vmc & "," & _svmc & ")")
                Exit Sub
            End If

            If (IsNullOrEmpty(_lookupFileName)) OrElse IsNullOrEmpty(_lookupItemName) OrElse _lookupAmc = 0 Then
                'no items.
                Exit Sub
            End If

            If IsNothing(DmsControl) Then
                Exit Sub
            End If
            DmsControl.NoEvents = True

            DmsControl.CreateRecordOnly("IntLookup*" & Me.Name)
            DmsControl.CreateRecordOnly("tmp*" & Me.Name)
            DmsControl.data("tmp*" & Me.Name, 1, 0, 0) = _lookupFileName
            DmsControl.data("tmp*" & Me.Name, 2, 0, 0) = _lookupItemName
            DmsControl.data("tmp*" & Me.Name, 3, 0, 0) = _lookupAmc

            DmsControl.record("IntLookup*" & Me.Name) = DmsControl.CallProg("WIN.GET.LOOKUP", DmsControl.record("tmp*" & Me.Name))
            DmsControl.NoEvents = False
            Dim l As DynamicArray
            l = DmsControl.record("IntLookup*" & Me.Name)
            Dim k2 As Integer = l.DCount(1)

            _dt = New DataTable()
            _ds = New DataSet()
            _dv = New DataView()

            _dt.TableName = "Data"
            _dt.Columns.Add("Id", System.Type.GetType("System.String"), "")
            _dt.Columns.Add("Description", System.Type.GetType("System.String"), "")
            _ds.Tables.Add(_dt)
            _dv = _ds.Tables("Data").DefaultView

            Dim i As Integer
            Dim rowItem As DataRow
            Dim id As Integer = 0
            For i = 1 To k2
                Try
                    If l.Extract(1, i).StartsWith("*") = False Then
                        If IsNullOrEmpty(l.Extract(1, i)) = False Then
                            Try
                                rowItem = _dt.NewRow()
                                If (Me._lookupItemName = "VEHICLE.TYPES" OrElse Me._lookupItemName = "VEHICLE.TYPES.ALL") Then
                                    rowItem("Id") = id
                                    id += 1
                                Else
                                    rowItem("Id") = i
                                End If
                                rowItem("Description") = l.Extract(1, i)
                                _dt.Rows.Add(rowItem)
                            Catch ex As Exception
                                clsDmsData.DmsMsgbox("err 1 - " & Err.Number & " " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
                            End Try
                        End If
                    End If
                Catch ex As Exception
                    clsDmsData.DmsMsgbox("err 2 - " & Err.Number & " " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
                End Try

            Next
            If (Me._lookupItemName <> "VEHICLE.TYPES" AndAlso Me._lookupItemName <> "VEHICLE.TYPES.ALL") Then
                _dv.Sort = "Description"
            End If

            Me.txtLookup.Properties.DataSource = _dv
            Me.txtLookup.Properties.ValueMember = "Id"
            Me.txtLookup.Properties.DisplayMember = "Description"

            Me.txtLookup.Refresh()
            Me.Refresh()
            txtLookup.ItemIndex = -1


            _refreshed = True
            IsLoaded = True

checkRefreshItem:
            If refreshItemValue = True Then
                RefreshItem()
            End If

        Catch ex As Exception
            LogError("DmsLookup_refreshdata - Error: " & ex.Message)
        End Try


        Try

            ' Uses the first row's description as the editor's null text. An empty view throws,
            ' and the error is only logged.
            Me.txtLookup.Properties.NullText = _dv.Item(0).Row.ItemArray(1).ToString()
        Catch ex As Exception
            LogError("Default value assignment - Error: " & ex.Message)
        End Try

    End Sub

    Public Sub LookupBehaviour()
    End Sub
    ''' <summary>
    ''' Clears the editor and the captured text. NoEvents is set around the clear, so any commit it
    ''' triggers skips RefreshControls and the events, and Finally resets the flag to False even on
    ''' error.
    ''' </summary>
    Public Sub ClearSelectedItem()
        If DmsControl Is Nothing Then Exit Sub

        Try
            DmsControl.NoEvents = True

            txtLookup.EditValue = DBNull.Value
            txtLookup.ItemIndex = -1


            _selectedText = String.Empty
        Finally
            DmsControl.NoEvents = False
        End Try


    End Sub

    ''' <summary>
    ''' Forces a rebuild and swallows errors. With CacheResults on, an existing cache file is
    ''' reused, so the server is not asked again.
    ''' </summary>
    Public Sub ReloadLookupFile()
        If DmsControl Is Nothing Then Exit Sub
        Try
            RefreshData(True)
        Catch ex As Exception

        End Try

    End Sub
#End Region


    ''' <summary>
    ''' Sets the file and item directly, bypassing their setters, and awaits the server reply
    ''' instead of blocking the UI thread. The reply becomes a DataView sorted by Description,
    ''' except for the vehicle-type items. No LookupData or cache is involved. LookupAmc must
    ''' already be non-zero.
    ''' </summary>
    Public Async Function PopulateLookupAsync(fileName As String, itemName As String) As Task
        _lookupFileName = fileName
        _lookupItemName = itemName

        If IsNullOrEmpty(_lookupFileName) OrElse IsNullOrEmpty(_lookupItemName) OrElse _lookupAmc = 0 OrElse IsNothing(DmsControl) Then
            'no items.
            Exit Function
        End If

        DmsControl.NoEvents = True

        DmsControl.CreateRecordOnly("IntLookup*" & Me.Name)
        DmsControl.CreateRecordOnly("tmp*" & Me.Name)
        DmsControl.data("tmp*" & Me.Name, 1, 0, 0) = _lookupFileName
        DmsControl.data("tmp*" & Me.Name, 2, 0, 0) = _lookupItemName
        DmsControl.data("tmp*" & Me.Name, 3, 0, 0) = _lookupAmc

        DmsControl.record("IntLookup*" & Me.Name) = Await DmsControl.CallProgAsync("WIN.GET.LOOKUP", DmsControl.record("tmp*" & Me.Name))

        DmsControl.NoEvents = False

        Dim l As DynamicArray
        Dim k As Integer
        l = DmsControl.record("IntLookup*" & Me.Name)
        k = l.DCount(1)

        _dt = New DataTable()
        _ds = New DataSet()
        _dv = New DataView()

        _dt.TableName = "Data"
        _dt.Columns.Add("Id", System.Type.GetType("System.String"), "")
        _dt.Columns.Add("Description", System.Type.GetType("System.String"), "")
        _ds.Tables.Add(_dt)
        _dv = _ds.Tables("Data").DefaultView

        Dim i As Integer
        Dim rowItem As DataRow
        Dim id As Integer = 0
        For i = 1 To k
            Try
                If l.Extract(1, i).StartsWith("*") = False Then
                    If IsNullOrEmpty(l.Extract(1, i)) = False Then
                        Try
                            rowItem = _dt.NewRow()
                            If (Me._lookupItemName = "VEHICLE.TYPES" OrElse Me._lookupItemName = "VEHICLE.TYPES.ALL") Then
                                rowItem("Id") = id
                                id += 1
                            Else
                                rowItem("Id") = i
                            End If
                            rowItem("Description") = l.Extract(1, i)
                            _dt.Rows.Add(rowItem)
                        Catch ex As Exception
                            clsDmsData.DmsMsgbox("err 1 - " & Err.Number & " " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
                        End Try
                    End If
                End If
            Catch ex As Exception
                clsDmsData.DmsMsgbox("err 2 - " & Err.Number & " " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
            End Try

        Next
        If (Me._lookupItemName <> "VEHICLE.TYPES" AndAlso Me._lookupItemName <> "VEHICLE.TYPES.ALL") Then
            _dv.Sort = "Description"
        End If

        With Me.txtLookup
            .Properties.DataSource = _dv
            .Properties.ValueMember = "Id"
            .Properties.DisplayMember = "Description"
            .Refresh()

            LookupBehaviour()
        End With

        Me.Refresh()

        _refreshed = True
        IsLoaded = True

        ' RefreshData compares the new item name with its snapshot. When they differ, it rebuilds
        ' through WIN.GET.LOOKUP and binds a DataStore list in place of this view; otherwise it
        ' only re-selects the current value.
        RefreshData()

    End Function

    ''' <summary>
    ''' When True, RefreshData reads and writes the server reply as a ".cache" file named by
    ''' CacheName, and Button1 deletes that file after adding a line.
    ''' </summary>
    Public Property CacheResults As Boolean

End Class
