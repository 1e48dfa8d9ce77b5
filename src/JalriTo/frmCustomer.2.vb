' Backs a customer record editing form built on a shared record store, dms, whose fields are read
' and written by attribute, value and subvalue position. The constructor reads the customer record
' with ReadAction.READLOCK, keeps a copy under "CustomerBak", fills empty name and phone fields
' from caller values and reads the mandatory-field parameters. Load then sets the data-cleanse
' flag labels and notes the surname, and Shown fills the address. AllowClose checks names and
' mandatory data before the form may close, while AcceptMergeRecord, the salesman button and the
' SMS button each write to or act on the same record.
Imports System.Windows.Forms
Imports DorleVo
Imports DorleVo.clsDmsData
Imports TalvoTia
Imports DmsObjects


Partial Friend Class frmCustomer
    Inherits TalvoTia.frmDmsBase

    Public AsNewCustomer As Boolean = False
    Private _loaded As Boolean = False

    Private _cancel As Boolean = False

    ''' <summary>
    ''' The record must be created before anything else here reads it; surname, initial and telno
    ''' only fill fields that are empty, and postcode is held for Shown rather than written.
    ''' </summary>
    Public Sub New(ByVal custid As String, ByVal surname As String, ByVal initial As String, ByVal postcode As String, ByVal telno As String)
        MyBase.New()

        ' Lets code on other threads touch this form's controls without the framework raising an
        ' exception.
        Control.CheckForIllegalCrossThreadCalls = False

        InitializeComponent()

        _customerid = custid

        dms.createrecord("Customer", "CUSTOMERS", _customerid, ReadAction.READLOCK)
        ' The copy is taken before any caller values are written, so CustomerBak holds the record
        ' as it was read; AllowClose uses it to tell whether the name field already had data.
        dms.CreateRecordOnly("CustomerBak")
        dms.set_record("CustomerBak", dms.get_record("Customer"))
        ' CisId is only assigned when field 126 value 1 has data, otherwise it keeps its prior
        ' value.
        If dms.get_data("Customer", 126, 1, 0) <> String.Empty Then
            CisId = dms.get_data("Customer", 126, 1, 0)
        End If

        'read salesmen details
        ReadSalesmenDetails()
        If dms.get_data("Customer", 14, 0, 0) <> "" Then
            Me.DmsLookup1.Enabled = False
        End If

        ' Call buttons stay as designed unless the CTI licence is held.
        If dms.hasLicence("CTI") Then
            Me.btnCallTelephone.Visible = True
            Me.btnCallMobile.Visible = True
            Me.btnCallSecondaryMobile.Visible = True
            Me.btnCallWorkNo.Visible = True
        End If

        WriteDiagnostics("JalriTo.frmCustomer_New() - Checking for incoming Surname and/or Initials...", Nothing)
        WriteDiagnostics("JalriTo.frmCustomer_New() - Incoming JalriTo Record=" & dms.get_record("Customer").StringVal, Nothing)

        'if forced surname is not empty
        If surname <> "" And dms.get_data("Customer", 1, 3, 0) = "" Then
            dms.set_data("Customer", 1, 3, 0, surname)
        End If

        If initial <> "" And dms.get_data("Customer", 1, 2, 0) = "" Then
            dms.set_data("Customer", 1, 2, 0, initial)
        End If

        _postCode = postcode

        If telno <> "" And dms.get_data("Customer", 4, 1, 2) = "" Then
            dms.set_data("Customer", 4, 1, 2, telno)
        End If

        ' Fields 1, 2 and 3 of this parameter record, when "1", switch on the address, telephone
        ' and email checks in AllowClose.
        dms.createrecord("Mandatory", "PARAMETERS", "CUSTOMER.MANDATORY.FIELDS", ReadAction.READLOCK)

        If dmsuser.HasLicence("Ford") Then
            Me.DmsGdpr1.fordLicence = True
        End If

        If dmsuser.HasLicence("DDC") Then
            Me.StellantisPanel.Visible = True
        End If

    End Sub


    Public Property CisId As String
        Get
            Return _CisId
        End Get
        Set(ByVal value As String)
            _CisId = value
        End Set
    End Property

    ''' <summary>
    ''' Exceptions are only logged, so the form still opens if the flag or surname reads fail.
    ''' </summary>
    Private Sub frmCustomer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            WriteDiagnostics("JalriTo.frmCustomer (Customer Record) Load Event")
            Me.Enabled = True

            'make sure datacleanse flags are populated correctly
            Call populateDataCleanseData()

            ' Read after the constructor has applied any caller surname, so it includes that
            ' value.
            _originalSurname = dms.get_data("Customer", 1, 3, 0)
            Dim x As String = dms.get_data("Customer", 2, 0, 0)

            customerData = dms

            WriteDiagnostics("JalriTo.frmCustomer Load event complete")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomer.frmCustomer_Load - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A lookup runs only when a postcode was passed in and field 3 is empty; otherwise the stored
    ''' address is loaded, and both paths then refresh the bound controls.
    ''' </summary>
    Private Sub frmCustomer_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        'run an address lookup only if we are loading a customer we haven't looked at yet with a postcode supplied on the form.
        '_postCode is updated with the postcode supplied on the form.

        If _postCode <> "" And dms.get_data("Customer", 3, 0, 0) = "" Then
            DmsAddress1.PostCode = _postCode
            DmsAddress1.BackgroundAddressLookup()
            dms.NoEvents = False
            dms.RefreshControls()
            dms.NoEvents = False
        Else
            DmsAddress1.GetAddress()
            dms.NoEvents = False
            dms.RefreshControls()
            dms.NoEvents = False
        End If

    End Sub
    ''' <summary>
    ''' Index 0 holds title, initial and surname separated by VM, index 1 goes to field 2, and index
    ''' 3 holds VM-separated phone numbers; each read is wrapped so a short array just leaves the
    ''' default.
    ''' </summary>
    Public Sub AcceptMergeRecord(ByVal mergeValues() As String, ByVal fromId As String, ByVal toId As String)
        Try
            mergeData = mergeValues
            _tID = toId
            _fID = fromId
            Dim title As String = String.Empty
            Dim names As String = String.Empty
            ' Splitting an empty string yields one empty element, so the loop below runs once and
            ' writes nothing when no phones arrive.
            Dim tele() As String = String.Empty.Split(VM)
            Try
                title = mergeValues(0) : Catch : End Try
            Try
                names = mergeValues(1) : Catch : End Try
            Try
                tele = mergeValues(3).Split(VM) : Catch : End Try


            Try
                If title.Length > 0 Then
                    Try
                        dms.set_data("Customer", 1, 1, 0, title.Split(VM)(0)) : Catch : End Try
                    Try
                        dms.set_data("Customer", 1, 2, 0, title.Split(VM)(1)) : Catch : End Try
                    Try
                        dms.set_data("Customer", 1, 3, 0, title.Split(VM)(2)) : Catch : End Try
                End If

                If names.Length > 0 Then dms.set_data("Customer", 2, 0, 0, names)
                Dim i As Integer = 0
                ' The counter advances even for empty entries, so "0123", "", "0789" writes value
                ' 1 and value 3 and leaves value 2 untouched.
                For Each one As String In tele
                    i = i + 1
                    If one.Length > 0 Then dms.set_data("Customer", 4, i, 0, one)
                Next
            Catch ex As Exception
                ' Errors while writing are shown to the user, whereas errors outside this block
                ' are only logged; controls are refreshed either way.
                DmsMsgbox("Error with Merge/Join: " & ex.Message, MsgBoxStyle.Critical, "Merge Error!")
            End Try

            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics(ex.Message)
        End Try

    End Sub

    Private Sub populateDataCleanseData()
        Try

            'MPS flag
            If dms.get_data("Customer", 114, 0, 0) <> "" Then
                dcMPS.Visible = True
            Else
                dcMPS.Visible = False
            End If

            'TPS flags
            Dim TPS As String
            ' Field 116 is read as per-character flags; an empty value leaves the three TPS labels
            ' unchanged, and one shorter than three characters throws at the missing index, which
            ' the Catch logs, leaving the FPS, gone-away and deceased labels unset.
            TPS = dms.get_data("Customer", 116, 0, 0)
            If TPS <> "" Then
                If TPS(0) = "Y" Then
                    dcTPS1.Visible = True
                Else
                    dcTPS1.Visible = False
                End If

                If TPS(1) = "Y" Then
                    dcTPS2.Visible = True
                Else
                    dcTPS2.Visible = False
                End If

                If TPS(2) = "Y" Then
                    dcTPS3.Visible = True
                Else
                    dcTPS3.Visible = False
                End If
            End If


            'FPS flag
            If dms.get_data("Customer", 122, 0, 0) = "Y" Then
                dcFPS.Visible = True
            Else
                dcFPS.Visible = False
            End If

            'Gone Away Flag
            If dms.get_data("Customer", 112, 0, 0) <> "" Then
                dcGoneAway.Visible = True
            Else
                dcGoneAway.Visible = False
            End If


            'Deceased Flag
            If dms.get_data("Customer", 110, 0, 0) <> "" Then
                dcDeceased.Visible = True
            Else
                dcDeceased.Visible = False
            End If


        Catch ex As Exception
            WriteDiagnostics("Error in JalriTo.frmCustomer.populateDataCleanseData() - " & ex.Message)
        End Try

    End Sub

    Public Sub resetAddress()
        DmsAddress1.ClearAddress()
    End Sub

    ''' <summary>
    ''' An initial without a surname always blocks closing; if the backup's name field had data the
    ''' record is treated as existing and passes; a record with no surname passes; only then are
    ''' mandatory checks applied.
    ''' </summary>
    Friend Function AllowClose() As Boolean

        Try

            If dms.get_data("Customer", 1, 2, 0) <> "" And dms.get_data("Customer", 1, 3, 0) = "" Then
                DmsMsgbox("No Surname Entered!", MsgBoxStyle.Exclamation, "No Surname")
                Return False
            End If
            If dms.get_data("CustomerBak", 1, 0, 0) <> "" Then
                Return True
            Else
                If dms.get_data("Customer", 1, 3, 0) = "" Then
                    Return True
                End If
                If dms.get_data("Mandatory", 1, 0, 0) = "1" Then
                    If DmsAddress1.PostCode = "" Then
                        DmsMsgbox("No Address Entered!", MsgBoxStyle.Exclamation, "No Address")
                        Return False
                    End If

                    If DmsAddress1.HouseNo = "" Then
                        DmsMsgbox("No House No/Name Entered!", MsgBoxStyle.Exclamation, "No Address")
                        Return False
                    End If
                End If

                If dms.get_data("Mandatory", 2, 0, 0) = "1" Then
                    ' Any one of the three numbers is enough to pass the telephone check.
                    If dms.get_data("Customer", 4, 1, 2) = "" AndAlso dms.get_data("Customer", 4, 4, 2) = "" AndAlso dms.get_data("Customer", 4, 5, 1) = "" Then
                        DmsMsgbox("No telephone no Entered!", MsgBoxStyle.Exclamation, "No telephone")
                        Return False
                    End If
                End If

                If dms.get_data("Mandatory", 3, 0, 0) = "1" Then
                    If dms.get_data("Customer", 4, 3, 1) = "" Then
                        DmsMsgbox("No email Address Entered!", MsgBoxStyle.Exclamation, "No email Address")
                        Return False
                    End If
                End If

                Return True
            End If
        Catch ex As Exception
            WriteDiagnostics("Error in JalriTo.frmCustomer.AllowClose() - " & ex.Message)
            ' Any error allows the close rather than trapping the user in the form.
            Return True
        End Try

    End Function


    Private Sub DmsTextBox4_Leave(sender As Object, e As EventArgs) Handles DmsTextBox4.Leave

    End Sub

    Private Sub btnMakeMeSalesman_Click(sender As Object, e As EventArgs) Handles btnMakeMeSalesman.Click
        Try
            ' The customer id and the user's staff number are written into a scratch parameter
            ' record under a write lock and handed to the server program.
            dms.createrecord("tmp", "PARAMETERS", "JUNK", ReadAction.WRITELOCK)
            dms.set_data("tmp", 1, 0, 0, _customerid)
            dms.set_data("tmp", 2, 0, 0, dmsuser.StaffNo)

            dms.CallProg("WIN.SET.CUSTOMER.SALESMAN", dms.get_record("tmp"))
            ' Setting the text fires txtSalesman_TextChanged, which hides this button.
            Me.txtSalesman.Text = dmsuser.StaffName
        Catch ex As Exception
            WriteDiagnostics(ex.Message)
        End Try
    End Sub

    Private Sub txtSalesman_TextChanged(sender As Object, e As EventArgs) Handles txtSalesman.TextChanged
        ' Once hidden, the button is not shown again by this form.
        If Me.txtSalesman.Text <> "" Then
            Me.btnMakeMeSalesman.Visible = False
        End If
    End Sub

    Private Sub btnSendSMS_Click(sender As Object, e As EventArgs) Handles btnSendSMS.Click
        Dim func As New Functions
        Try
            ' The diary assembly is loaded by name at run time, so a missing DLL or a failed send
            ' ends in the message below; the number sent is field 4 value 5 subvalue 1.
            Dim Message = func.LoadMeByName("DMSDiary.dll", "DMSDiary.Message")
            Message.sendsms(dms.get_data("Customer", 4, 5, 1), _customerid)
        Catch ex As Exception
            DmsMsgbox("Unable to send SMS Text messages at the moment", MsgBoxStyle.Exclamation)
            WriteDiagnostics("Error sending SMS from JalriTo.frmCustomer = " & ex.Message)
        End Try

    End Sub


End Class
