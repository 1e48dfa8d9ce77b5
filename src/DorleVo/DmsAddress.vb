' A user control that edits one address record through a shared clsDmsData store: postcode in
' attribute 1, whole address in 2, house number in 3. A parent record named by DmsRecordName
' holds, at value position Amc, the address id in attribute 1 and an offset in attribute 2.
' GetAddress must run before the address record is read or written; the PostCode setter calls it
' itself. A postcode edit triggers a server lookup that fills the whole address, and SaveAddress
' writes the record back and links it into the parent.
Imports PrideRel
Imports System.ComponentModel

Public Class DmsAddress
    Implements IDmsControl

    Private _intRecordName As String = "ADDRESS*" & Me.Name
    Private _simplyPostCodeApiKey As String = "YOUR_SIMPLYPOSTCODE_API_KEY"
    Private _nonUK As Boolean = False
    Private _postCode As String = String.Empty
    Private _houseNo As String = String.Empty
    Private _simplyPostCodeMessage As String = String.Empty
    Public Event SimplyPostMessage(ByVal Message As String)
    ''' <summary>
    ''' Set from outside; every record access goes through this store, so most methods fail until it
    ''' is assigned.
    ''' </summary>
    Private _dmsDataControl As clsDmsData
    Private _Amc As Integer = 0
    Private _DmsRecordName As String = String.Empty

    <Browsable(False)>
    Public Property DmsDataControl As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return _dmsDataControl
        End Get
        Set(value As clsDmsData)
            ' Assigning Nothing is ignored, so an already assigned store stays in place.
            If Not IsNothing(value) Then
                _dmsDataControl = value
            End If

        End Set
    End Property

    Public Property Amc As Integer
        Get
            Return _Amc
        End Get
        Set(value As Integer)
            _Amc = value
        End Set
    End Property

    Public Property DmsRecordName As String
        Get
            Return _DmsRecordName
        End Get
        Set(value As String)
            _DmsRecordName = value
        End Set
    End Property

    <Browsable(False)>
    Public Property NonUK As Boolean
        Get
            ' Reads the check box, not _nonUK, so the box state is what callers see.
            Return (DmsCBNonUk.Checked)
        End Get
        Set(value As Boolean)
            _nonUK = value
            Me.DmsCBNonUk.Checked = value
        End Set
    End Property

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        SetRecord()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub SetRecord()
        ' All four edit controls share one internal record name, so each reads and writes its own
        ' attribute of the same address record.
        DmsTbAddress.RecordName = _intRecordName
        DmsTbHouseNo.RecordName = _intRecordName
        DmsTbPostCode.RecordName = _intRecordName
        DmsCBNonUk.RecordName = _intRecordName
        ' The address box stores its lines split by the VM separator, so a multi-line address
        ' becomes one multi-valued attribute.
        DmsTbAddress.MultiLineSeperator = clsDmsData.VM

    End Sub
    ''' <summary>
    ''' Returns attribute 2 of the parent entry at Amc, or 1 when the store is missing or the value
    ''' is blank; for example "3" gives 3. A non-numeric value makes CInt throw.
    ''' </summary>
    Private Function GetOffSet() As Integer
        Dim offSet As Integer = 1
        Dim tempOffset As String

        tempOffset = _dmsDataControl?.Data(DmsRecordName, Amc, 2)
        If Not String.IsNullOrWhiteSpace(tempOffset) Then
            offSet = CInt(tempOffset)
        End If
        Return (offSet)
    End Function


    Public Sub ClearAddress()
        DmsTbHouseNo.Text = ""
        DmsTbAddress.Text = ""
        DmsTbPostCode.Text = ""
    End Sub

    Public Sub SaveAddress()
        Dim strId As String
        ' A changed record gets a fresh id from the "ADDRESS" counter, so edits are saved under a
        ' new id rather than over the old one.
        If _dmsDataControl.Record(_intRecordName).HasChanges Then
            strId = _dmsDataControl.GetNextNumber("ADDRESS") 'Me is the PersonHistory
            _dmsDataControl.Id(_intRecordName) = strId
        End If
        ' Links the parent entry to the saved id and sets its offset to "1" before writing.
        _dmsDataControl.Data(DmsRecordName, Amc, 1) = _dmsDataControl.Id(_intRecordName)
        _dmsDataControl.Data(DmsRecordName, Amc, 2) = "1"
        _dmsDataControl.WriteRecord(_intRecordName)
        ' Clears the address record after writing; SaveAddressNoReset keeps it loaded.
        _dmsDataControl.resetrecord(_intRecordName)
    End Sub
    Public Sub SaveAddressNoReset()
        _dmsDataControl.Data(DmsRecordName, Amc, 1) = _dmsDataControl.Id(_intRecordName)
        _dmsDataControl.Data(DmsRecordName, Amc, 2) = "1"
        _dmsDataControl.WriteRecord(_intRecordName)

    End Sub
    Public Sub RefreshComponents()
        ' Events are switched back on before refreshing so the controls pick up the new values.
        _dmsDataControl.NoEvents = False
        _dmsDataControl.RefreshControls()
    End Sub
    Public Sub GetAddress()
        Dim strId As String
        strId = _dmsDataControl?.Data(DmsRecordName, Amc, 1)
        ' The house number box's value position comes from the parent's offset before the record
        ' is opened.
        Me.DmsTbHouseNo.Vmc = GetOffSet()
        ' No linked id means a new empty record is created under a new number and linked at once;
        ' otherwise the existing record is read.
        If String.IsNullOrEmpty(strId) Then
            strId = _dmsDataControl.GetNextNumber("ADDRESS") 'Me is the PersonHistory
            _dmsDataControl.CreateRecord(_intRecordName, "ADDRESSES", strId, clsDmsData.ReadAction.CreateRecordOnly)
            _dmsDataControl.Data(DmsRecordName, Amc, 1) = strId
        Else
            _dmsDataControl.CreateRecord(_intRecordName, "ADDRESSES", strId, clsDmsData.ReadAction.ReadRecord)
        End If
    End Sub
    Private Function IsNewWebservice() As Boolean
        Dim retVal As Boolean = True
        Dim stand_alone_client As New clsDmsData
        Dim pointer As Integer

        ' Uses its own store, not the shared one, to read the system parameters.
        stand_alone_client.CreateRecordOnly("syspars")
        ' When the "SimplyPostcodeAPI" entry is found, attribute 2 at that position holds the key
        ' copied into _simplyPostCodeApiKey.
        pointer = stand_alone_client.locate("syspars", "SimplyPostcodeAPI", 1, 0)
        If stand_alone_client.data("syspars", 2, pointer) <> "" Then
            _simplyPostCodeApiKey = stand_alone_client.data("syspars", 2, pointer)
            retVal = True
        End If
        Return (retVal)
    End Function

    <Browsable(False)>
    Public Property PostCode As String
        Get
            Return (_dmsDataControl?.Data(_intRecordName, 1, 0, 0))
        End Get

        Set(value As String)
            Try
                ' Empty postcodes are ignored. GetAddress runs first so the address record exists
                ' before it is written. Failures are passed on to the caller.
                If value <> "" Then
                    GetAddress()
                    _postCode = value
                    _dmsDataControl.Data(_intRecordName, 1, 0, 0) = value
                End If
            Catch ex As Exception
                Throw
            End Try

        End Set
    End Property

    <Browsable(False)>
    Public Property HouseNo As String
        Get
            Return (_dmsDataControl?.Data(_intRecordName, 3, 0, 0))
        End Get
        Set(value As String)
            ' Any failure while writing is caught and discarded, so the caller is not told.
            Try
                _dmsDataControl.Data(_intRecordName, 3, 0, 0) = value
                _houseNo = value
            Catch ex As Exception

            End Try
        End Set
    End Property

    <Browsable(False)>
    Public Property WholeAddress As String
        Get
            Return (_dmsDataControl?.Data(_intRecordName, 2, 0, 0))
        End Get
        Set(value As String)
            Try

                _dmsDataControl.Data(_intRecordName, 2, 0, 0) = value
                _houseNo = value
            Catch ex As Exception

            End Try
        End Set
    End Property

    <Browsable(False)>
    Public Property SimplyPostCodeMessage As String
        Get
            Return (_simplyPostCodeMessage)
        End Get
        Set(value As String)
            If value <> "" Then
                _simplyPostCodeMessage = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Fills scratch record "tmpaddr" with the postcode, sends it to the server program
    ''' WIN.GET.ADDRESS, and returns the reply stored in scratch record "ADDR".
    ''' </summary>
    Private Function LookupAddress(ByVal postcode As String) As DynamicArray
        Dim dmsAddress As DynamicArray

        _dmsDataControl.CreateRecordOnly("ADDR")
        _dmsDataControl.CreateRecordOnly("tmpaddr")
        _dmsDataControl.Data("tmpaddr", 1, 0, 0) = postcode
        _dmsDataControl.Record("ADDR") = _dmsDataControl.CallProg("WIN.GET.ADDRESS", _dmsDataControl.Record("tmpaddr"))

        dmsAddress = _dmsDataControl.Record("ADDR")
        Return (dmsAddress)
    End Function


    Private Sub UpdateAddress()
        _dmsDataControl.NoEvents = False
        ' When attribute 5 is "1", no lookup runs and focus moves to the address box for manual
        ' entry.
        If _dmsDataControl.Data(_intRecordName, 5, 0, 0) = "1" Then
            DmsTbAddress.Focus()

        Else
            If IsNewWebservice() Then
                ' The lookup result replaces the whole address in attribute 2, keyed on the
                ' postcode in attribute 1; focus then moves to the house number.
                _dmsDataControl.Data(_intRecordName, 2, 0, 0) = LookupAddress(_dmsDataControl.Data(_intRecordName, 1, 0, 0)).StringVal
            End If

            DmsTbHouseNo.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Runs the same lookup as a postcode edit without needing the validating event.
    ''' </summary>
    Public Sub BackgroundAddressLookup()
        UpdateAddress()
    End Sub

    Private Sub DmsTbPostCode_Validating(sender As Object, e As CancelEventArgs) Handles DmsTbPostCode.Validating
        Dim dmsTb As DmsTextBox = CType(sender, DmsTextBox)
        ' Only an edited postcode starts a lookup, so leaving the box unchanged does not call the
        ' server.
        If dmsTb.IsModified Then
            UpdateAddress()
        End If
    End Sub

    Private Sub DmsCBNonUk_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCBNonUk.CheckedChanged

        Dim cb As DmsCheckBox = CType(sender, DmsCheckBox)
        ' Routes user clicks through the NonUK setter, so _nonUK follows the box.
        NonUK = cb.Checked

    End Sub

    Private Sub btnMap_Click(sender As Object, e As EventArgs) Handles btnMap.Click

        Dim search_string As String = "https://www.google.co.uk/maps/place/"

        If DmsTbPostCode.Text <> "" Then
            ' Carriage returns are removed and the text escaped so a multi-line postcode forms one
            ' search term for the map page opened in the default browser.
            Dim postCodeText As String = DmsTbPostCode.Text.Replace(vbCr, "")

            Process.Start(search_string & Uri.EscapeDataString(postCodeText))

        End If

    End Sub

#Region "GetAddressDetails"
    Public Function GetAddressDetails() As DynamicArray
        Dim da As New DynamicArray

        ' Blank boxes are set to a single space in the controls themselves, so each of the three
        ' fields has content.
        If String.IsNullOrEmpty(Me.DmsTbHouseNo.Text) Then Me.DmsTbHouseNo.Text = Chr(32)
        If String.IsNullOrEmpty(Me.DmsTbAddress.Text) Then Me.DmsTbAddress.Text = Chr(32)
        If String.IsNullOrEmpty(DmsTbPostCode.Text) Then Me.DmsTbPostCode.Text = Chr(32)
        ' Order here is house number, address, postcode, which differs from the record's attribute
        ' order.
        da.Replace(1, Me.DmsTbHouseNo.Text)
        da.Replace(2, Me.DmsTbAddress.Text)
        da.Replace(3, Me.DmsTbPostCode.Text)
        Return da
    End Function
#End Region

    Private Sub DmsTbPostCode_DmsUpdated() Handles DmsTbPostCode.DmsUpdated

    End Sub
End Class
