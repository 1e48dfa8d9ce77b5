''' <summary>
''' Builds a form for merging two customer records. It unpacks the caller-supplied MergeData array
''' into a from-customer and a to-customer CustomerRecord, asks a server program for merge details,
''' and shows the to-customer's labels, vehicle list and address box. Load runs PaintPanels, which
''' blanks the contact labels, then LoadCustomers, which fills them, then AssignChecks, which
''' enables a checkbox only for a non-empty field, so that order matters. The confirm button copies
''' the ticked fields into UpdData and clears cancelled, while closing any other way leaves
''' cancelled True. Failures are logged through WriteDiagnostics instead of being raised.
''' </summary>
Public Class frmCustomerMerge
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Working copy of MergeData taken on Load; entries from index 4 onward hold the vehicle
    ''' entries of both customers.
    ''' </summary>
    Dim _data() As String
    ''' <summary>
    ''' The from-customer uses key position 0 of _data(0) and the to-customer uses position 1; the
    ''' to-customer's key is the one reported as archived.
    ''' </summary>
    Dim _fCust As CustomerRecord
    Dim _tCust As CustomerRecord
    Dim _mCust As CustomerRecord
    ''' <summary>
    ''' Toggled by dmsBtnInvert_Click; because it starts True, the first toggle shows the
    ''' to-customer's address.
    ''' </summary>
    Dim _orig As Boolean = True
    Dim _mDat As Merge
    ''' <summary>
    ''' Output of the confirm button: eight entries, empty where a field was not ticked, with index
    ''' 7 always holding the to-customer key.
    ''' </summary>
    Public UpdData() As String
    ''' <summary>
    ''' Starts True and only the confirm button sets it False, so closing the form by any other
    ''' route reads as cancelled.
    ''' </summary>
    Public cancelled As Boolean = True
    Public CustName As String
    ''' <summary>
    ''' Replaced wholesale by the array passed to the second constructor; the parameterless
    ''' constructor leaves nine Nothing entries, so Load fails on _data(3) and logs the error.
    ''' </summary>
    Public MergeData(8) As String
    Public alertlabel As DorleVo.DmsLabel
    ''' <summary>
    ''' Must be set before the form loads; index 0 is telephone, 1 fax, 2 email, 3 work and 4
    ''' mobile, and a missing index or a Nothing array just leaves that label blank.
    ''' </summary>
    Public mergeContactDetails() As String
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal MergeData As String())
        MyBase.New()
        InitializeComponent()
        Me.MergeData = MergeData
        'MergeData(0) - Customer keys; pipe-sep (F,T); MergeData(1) - Orig addr record; MergeData(2) - Newee addr record
        'MergeData(3) - V-Marked group (begin & end) of variables for multi-line address
    End Sub
    ''' <summary>
    ''' Shows the text only when both dmsuser and the user's Diag object exist; otherwise the text
    ''' is dropped without error.
    ''' </summary>
    Private Sub Diagnostics(ByVal Text As String)
        Try
            If Not IsNothing(dmsuser) Then
                If Not IsNothing(DmsObjects.User.Diag) Then
                    DmsObjects.User.Diag.ShowMsg(Text)
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerMerge.Diagnostics - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub frmCustomerMerge_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            _data = MergeData
            Dim sAdr As String = String.Empty

            ' _data(3) holds two numbers separated by VM; the first is used as the count of
            ' from-customer vehicle entries after index 3, the second as the count of to-customer
            ' entries that follow them.
            Dim mStart As Integer = Integer.Parse(_data(3).Split(DorleVo.clsDmsData.VM)(0)) 'Beginning V-pos of group
            Dim mCount As Integer = Integer.Parse(_data(3).Split(DorleVo.clsDmsData.VM)(1)) 'Number of lines in the address
            Dim pos As Integer = 0
            Diagnostics("Merge data passed from Customer Record:" & String.Join(DorleVo.clsDmsData.AM, _data))
            ' Collects indexes 4 to mStart+3 joined by AM; for _data(3) = 2 VM 3 that is indexes 4
            ' and 5.
            For pos = 4 To (mStart + 3)
                If sAdr.Length > 0 Then sAdr &= DorleVo.clsDmsData.AM
                sAdr &= _data(pos)
            Next

            ' The CustomerRecord constructor takes key, address, vehicles, so _data(1) becomes the
            ' address and sAdr becomes the vehicle list.
            Dim fromCust As New CustomerRecord(_data(0).Split(DorleVo.clsDmsData.VM)(0), _data(1), sAdr) 'Original record as CustomerRecord object

            sAdr = String.Empty 'Reset address string
            Dim mNext As Integer = mStart + 4
            ' Continues straight after the from-customer block: with the same example mNext is 6
            ' and the loop reads indexes 6, 7 and 8.
            For pos = mNext To (mCount + (mNext - 1))
                If sAdr.Length > 0 Then sAdr &= DorleVo.clsDmsData.AM
                sAdr &= _data(pos)
            Next

            Dim toCust As New CustomerRecord(_data(0).Split(DorleVo.clsDmsData.VM)(1), _data(2), sAdr) 'Newee record as above

            Dim mCust As CustomerRecord = toCust 'Master record set to the newee
            _fCust = fromCust
            _tCust = toCust
            _mCust = mCust
            PaintPanels()
            Diagnostics("Loading customer details...")
            LoadCustomers()
            AssignChecks()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerMerge.frmCustomerMerge_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub PaintPanels()
        Try
            ' Only direct child panels of pnlTop get the white fixed border; other panels are set
            ' only by the explicit assignments below.
            For Each Ctrl As Control In Me.pnlTop.Controls
                If TypeOf Ctrl Is Panel Then
                    Dim APanel As Panel = CType(Ctrl, Panel)
                    APanel.BackColor = Color.White
                    APanel.BorderStyle = BorderStyle.FixedSingle
                End If
            Next
            txtMergeCust.BorderStyle = BorderStyle.None
            txtMergeCust.BackColor = Color.White
            lvwMergedCust.BackColor = Color.White
            Me.Panel1.BackColor = Color.DarkBlue
            Me.Panel2.BackColor = Color.White
            Me.Panel3.BackColor = Color.DarkBlue
            Me.Panel4.BackColor = Color.White
            Me.Panel5.BackColor = Color.DarkBlue
            Me.Panel6.BackColor = Color.White
            Me.Panel7.BackColor = Color.DarkBlue
            Me.Panel8.BackColor = Color.White
            Me.Panel9.BackColor = Color.DarkBlue
            Me.Panel10.BackColor = Color.White
            Me.Panel11.BackColor = Color.DarkBlue
            Me.Panel12.BackColor = Color.White
            ' Blanking these labels before LoadCustomers means a value that fails to load stays
            ' empty, and AssignChecks then disables its checkbox.
            lblName.Text = String.Empty
            lblTel.Text = String.Empty
            lblEmail.Text = String.Empty
            lblFax.Text = String.Empty
            lblMobile.Text = String.Empty
            lblWork.Text = String.Empty
            pnlMergeDets.BackColor = Color.White
            pnlMergeVeh.BackColor = Color.White
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerMerge.PaintPanels - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    ''' <summary>
    ''' Ties each checkbox's Enabled state to whether its field has text, so a field with nothing to
    ''' carry over cannot be ticked by the user.
    ''' </summary>
    Private Sub AssignChecks()
        Try
            chkAdd.Enabled = txtMergeCust.Text.Length > 0
            chkName.Enabled = lblName.Text.Length > 0
            chkEmail.Enabled = lblEmail.Text.Length > 0
            chkFax.Enabled = lblFax.Text.Length > 0
            chkMob.Enabled = lblMobile.Text.Length > 0
            chkTel.Enabled = lblTel.Text.Length > 0
            chkWork.Enabled = lblWork.Text.Length > 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerMerge.AssignChecks - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Public Enum MergeRec
        original = 0
        newrec = 1
    End Enum
    ''' <summary>
    ''' Sends the to-customer key in attribute 1 and the from-customer key in attribute 2 to the
    ''' server program, then splits its reply on AM into the Merge object.
    ''' </summary>
    Private Sub LoadCustomers()
        Try
            lvwMergedCust.Items.Clear()
            Dim pos As Integer = 0
            'Rip out masses of customer data from winservr & stuff into a Merge object
            With dms
                .CreateRecordOnly("mergedets")
                .CreateRecordOnly("mergeargs")
                .data("mergeargs", 1, 1, 0) = _tCust.CustomerKey
                .data("mergeargs", 1, 2, 0) = _fCust.CustomerKey
                .record("mergedets") = .CallProg("WIN.CUSTOMER.MERGE.DETAILS", .record("mergeargs"))
            End With
            Dim svals() As String = dms.record("mergedets").StringVal.Split(DorleVo.clsDmsData.AM)
            _mDat = New Merge(svals) 'Unpacks customer stuff into a Merge object
            ' MergeRec.original selects the name at index 3 of the reply.
            lblName.Text = _mDat.CustomerName(MergeRec.original)
            'Contact details
            Try
                lblEmail.Text = mergeContactDetails(2)
            Catch ex As Exception

            End Try
            Try
                lblTel.Text = mergeContactDetails(0).Replace(DorleVo.clsDmsData.SVM, " ")
            Catch ex As Exception

            End Try
            Try
                lblFax.Text = mergeContactDetails(1).Replace(DorleVo.clsDmsData.SVM, " ")
            Catch ex As Exception

            End Try
            Try
                lblWork.Text = mergeContactDetails(3).Replace(DorleVo.clsDmsData.SVM, " ")
            Catch ex As Exception

            End Try
            Try
                lblMobile.Text = mergeContactDetails(4).Replace(DorleVo.clsDmsData.SVM, " ")
            Catch ex As Exception

            End Try
            ' Each vehicle entry is split on VM, and its first two values become the item text and
            ' subitem. An entry with fewer than two values throws before Items.Add and is skipped,
            ' which includes the single empty entry that an empty vehicle list produces.
            For pos = 0 To _tCust.VehicleCount - 1
                Try
                    Dim vDets() As String = _tCust.VehicleInfo(pos).Split(DorleVo.clsDmsData.VM)
                    Dim li As ListViewItem
                    With lvwMergedCust
                        li = New ListViewItem(vDets(0))
                        li.SubItems.Add(vDets(1))
                        .Items.Add(li)
                    End With
                Catch ex As Exception

                End Try

            Next
            ' Address lines are separated by CRLF here, and the confirm button turns them back
            ' into VM.
            For pos = 0 To _tCust.AddressLineCount - 1
                If txtMergeCust.Text.Length > 0 Then txtMergeCust.AppendText(vbCrLf)
                txtMergeCust.AppendText(_tCust.AddressLine(pos))
            Next
            lblInf.Text = "Customer " & _tCust.CustomerKey & " " & lblName.Text & " will be be archived on confirmation."
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerMerge.LoadCustomers - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Rewrites the address box with the from-customer key and two blank lines, then flips _orig.
    ''' It then appends the from-customer's lines if _orig is now True and the to-customer's lines
    ''' otherwise, each prefixed with a line break.
    ''' </summary>
    Private Sub dmsBtnInvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            txtMergeCust.Text = _fCust.CustomerKey & vbCrLf & vbCrLf
            _orig = Not _orig
            Dim pos As Integer = 0
            If _orig Then
                For pos = 0 To _fCust.AddressLineCount - 1
                    txtMergeCust.AppendText(vbCrLf & _fCust.AddressLine(pos))
                Next
            Else
                For pos = 0 To _tCust.AddressLineCount - 1
                    txtMergeCust.AppendText(vbCrLf & _tCust.AddressLine(pos))
                Next
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerMerge.dmsBtnInvert_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' UpdData is rebuilt as eight empty strings on each confirm, so an unticked field is sent as
    ''' empty rather than keeping an earlier value.
    ''' </summary>
    Private Sub DmsButton2_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton2.Click
        Try
            Diagnostics("Registering update data with customer...")
            'UpdData(0) - New address fields, in Pick format
            'UpdData(1) - New name
            'UpdData(2) - New email
            'UpdData(3) - New fax
            'UpdData(4) - New telephone
            'UpdData(5) - New mobile
            'UpdData(6) - New work number
            UpdData = New String() {"", "", "", "", "", "", "", ""}
            cancelled = False
            ' The address box lines are rejoined with VM to match the record's multi-value format.
            If chkAdd.Checked Then UpdData(0) = txtMergeCust.Text.Replace(vbCrLf, DorleVo.clsDmsData.VM)
            If chkName.Checked Then UpdData(1) = lblName.Text
            If chkEmail.Checked Then UpdData(2) = lblEmail.Text
            If chkFax.Checked Then UpdData(3) = lblFax.Text
            If chkTel.Checked Then UpdData(4) = lblTel.Text
            If chkMob.Checked Then UpdData(5) = lblMobile.Text
            If chkWork.Checked Then UpdData(6) = lblWork.Text
            UpdData(7) = _tCust.CustomerKey 'Customer being archived; required for archive note
            ' alertlabel is optional; when set, it is made visible before the form closes.
            If Not IsNothing(alertlabel) Then alertlabel.Visible = True
            Diagnostics("Closing merge form...")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerMerge.DmsButton2_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsButton1_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton1.Click
        Try
            ' Sets cancelled explicitly in case an earlier confirm on this instance cleared it.
            cancelled = True
            Diagnostics("Cancelling merge & closing form...")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerMerge.DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Read-only view over the AM-split reply of WIN.CUSTOMER.MERGE.DETAILS; each accessor logs and
    ''' returns Nothing on a bad index or number.
    ''' </summary>
    Protected Class Merge
        Inherits TalvoTia.frmDmsBase
        Dim _baseData() As String
        Public Sub New(ByVal Data() As String)
            Try
                _baseData = Data
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmCustomerMerge.New - Error: " & ex.Message, Nothing)
            End Try

        End Sub
        Public Function CustomerKey(ByVal Customer As MergeRec) As String
            Try
                ' Index 0 holds both keys separated by VM, and the MergeRec value 0 or 1 picks
                ' one.
                Return _baseData(0).Split(DorleVo.clsDmsData.VM)(Customer)
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmCustomerMerge.CustomerKey - Error: " & ex.Message, Nothing)
                Return Nothing
            End Try
        End Function
        Public Function CustomerName(ByVal Customer As MergeRec) As String
            Try
                ' Index 2 is a count nday. The original name is at index 3, index 3+nday holds a
                ' second count, and the new record's name follows that count. For nday = 2, the
                ' original name comes from 3, the count from 5 and the new name from 6. A
                ' non-numeric count at either place returns Nothing.
                Dim nday As Integer = Integer.Parse(_baseData(2))
                Dim asTo As Integer = 3 + nday
                Dim noInf As Integer = Integer.Parse(_baseData(asTo))

                Select Case Customer
                    Case MergeRec.original
                        Return _baseData(3).Replace(DorleVo.clsDmsData.VM, " ")
                    Case Else
                        Return _baseData(asTo + 1).Replace(DorleVo.clsDmsData.VM, " ")
                End Select
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmCustomerMerge.CustomerName - Error: " & ex.Message, Nothing)
                Return Nothing
            End Try
        End Function
    End Class
    ''' <summary>
    ''' Holds one customer's key, VM-separated address lines and AM-separated vehicle entries; each
    ''' vehicle entry has its identifier as its first VM value.
    ''' </summary>
    Protected Class CustomerRecord
        Inherits TalvoTia.frmDmsBase
        Dim _key As String = String.Empty
        Dim _address As String = String.Empty 'Address lines delimited by Chr(253)
        Dim _vehicles As String = String.Empty 'Vehicles delimited by Chr(254)
        ''' <summary>
        ''' Adds each of the other customer's vehicles whose identifier, compared
        ''' case-insensitively, is not already present. It then replaces this address with the other
        ''' record's non-empty lines and takes over its key. For example, with ab1 already held, AB1
        ''' from the other record is skipped and CD2 is appended.
        ''' </summary>
        Public Sub Merge(ByVal FromCust As CustomerRecord)
            Try
                ' vs is split once before the loop, so two entries with the same identifier in
                ' FromCust are both appended.
                Dim vs() As String = _vehicles.Split(DorleVo.clsDmsData.AM)
                For pos As Integer = 0 To FromCust.VehicleCount - 1
                    Dim avehicle As String = FromCust.VehicleInfo(pos)
                    If avehicle.Length > 0 Then
                        Dim avehiclebase = avehicle.Split(DorleVo.clsDmsData.VM)(0)
                        If avehiclebase.Length > 0 Then
                            Dim known As Boolean = False
                            For Each vnfo As String In vs
                                If avehiclebase.ToUpper.Equals(vnfo.Split(DorleVo.clsDmsData.VM)(0).ToUpper) Then known = True
                            Next
                            If Not known Then
                                If _vehicles.Length > 0 Then _vehicles &= DorleVo.clsDmsData.AM
                                _vehicles &= avehicle
                            End If
                        End If
                    End If
                Next
                ' The existing address is dropped, not combined with the incoming lines.
                _address = String.Empty
                For pos As Integer = 0 To FromCust.AddressLineCount - 1
                    Dim line As String = FromCust.AddressLine(pos)
                    If line.Length > 0 Then
                        If _address.Length > 0 Then _address &= DorleVo.clsDmsData.VM
                        _address &= line
                    End If
                Next
                _key = FromCust.CustomerKey
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmCustomerMerge.Merge - Error: " & ex.Message, Nothing)
            End Try
        End Sub
        Public Sub New(ByVal CustomerID As String, ByVal Address As String, ByVal VehicleInfo As String)
            MyBase.New()
            Try
                _key = CustomerID
                _address = Address
                _vehicles = VehicleInfo
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmCustomerMerge.New - Error: " & ex.Message, Nothing)
            End Try

        End Sub
        Public ReadOnly Property CustomerKey() As String
            Get
                Return _key
            End Get
        End Property
        ''' <summary>
        ''' Split always yields at least one element, so an empty address counts as one empty line.
        ''' </summary>
        Public ReadOnly Property AddressLineCount() As Integer
            Get
                Return _address.Split(DorleVo.clsDmsData.VM).Length
            End Get
        End Property
        ''' <summary>
        ''' Splits the address on every call; an out-of-range index is logged and returns Nothing.
        ''' </summary>
        Public Function AddressLine(ByVal IndexNumber As Integer) As String
            Try
                Dim addlines() As String = _address.Split(DorleVo.clsDmsData.VM)
                Return addlines(IndexNumber)
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmCustomerMerge.AddressLine - Error: " & ex.Message, Nothing)
                Return Nothing
            End Try
        End Function
        ''' <summary>
        ''' As with addresses, an empty vehicle string counts as one empty entry.
        ''' </summary>
        Public ReadOnly Property VehicleCount() As Integer
            Get
                Return _vehicles.Split(DorleVo.clsDmsData.AM).Length
            End Get
        End Property
        Public Function VehicleInfo(ByVal IndexNumber As Integer) As String
            Try
                Dim vehiclerecord() As String = _vehicles.Split(DorleVo.clsDmsData.AM)
                Return vehiclerecord(IndexNumber)
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmCustomerMerge.VehicleInfo - Error: " & ex.Message, Nothing)
                Return Nothing
            End Try
        End Function
    End Class
End Class
