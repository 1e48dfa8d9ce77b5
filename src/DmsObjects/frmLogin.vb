' Runs the staff login dialog on top of the clsDmsData record layer. Leaving or setting the staff
' number resolves it, either as a number or through an email lookup, and LoadStaffRecord then
' reads the staff and branch records, fills the branch list and runs single sign-on for staff 1 or
' when MicrosoftAuthentication is set. btnLogin_Click re-reads the staff record and applies the
' password, privilege, leaver, lockout, first-use and expiry checks in that order. On success it
' stamps the record, fetches a token, writes the licence entry and loads help links. Every method
' shares one clsDmsData instance and its named records ("Staff", "BranchList", "PassCheck"), so
' LoadStaffRecord must have loaded "BranchList" before a login click. Results are left in the
' public fields for whoever shows the form.
Imports DorleVo
Imports DevExpress.LookAndFeel
Imports System.IO
Imports DevExpress.Skins
Imports DevExpress.UserSkins
Imports System.Net
Imports Newtonsoft.Json.Linq
Imports Navigator.Core.Common.Helpers

Partial Public Class frmLogin
    Inherits DevExpress.XtraEditors.XtraForm

    Public CompanyNo As String
    ''' <summary>
    ''' Non-empty only after a successful authentication; stays "" on every failed path.
    ''' </summary>
    Public DmsStaffNo As String
    Private _BranchNo As String
    ''' <summary>
    ''' Stays "" unless the REACT.GET.TOKEN call in btnLogin_Click succeeds.
    ''' </summary>
    Public Token As String = ""
    Public MicrosoftAuthentication As Boolean = False
    Public Cancelled As Boolean

    ''' <summary>
    ''' Writes only when the log file already exists, and swallows any write failure, so logging can
    ''' never stop a login.
    ''' </summary>
    Private Sub LogError(Msg As String)
        Try
            If File.Exists(clsDmsData.LogFile) Then
                Using sw As StreamWriter = File.AppendText(clsDmsData.LogFile)
                    sw.WriteLine(Date.Now.ToShortDateString & " - " & Date.Now.ToShortTimeString & " : " & Msg)
                End Using
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shared by every method; the named records it holds ("Staff", "BranchList", "PassCheck" and
    ''' the rest) persist between calls on this form.
    ''' </summary>
    Dim dms As New clsDmsData()

    ''' <summary>
    ''' Set by LoadStaffRecord after a sign-on; it lets btnLogin_Click skip the password checks and
    ''' the master-password path.
    ''' </summary>
    Private _ssoValidated As Boolean = False

    Private _staffNo As String
    ''' <summary>
    ''' Starts True, so txtStaffNo_Enter cannot disable the branch list until the StaffNo setter has
    ''' run once.
    ''' </summary>
    Private _NoEvents As Boolean = True

    Public Sub New()
        ' This call is required by Windows Form Designer.
        InitializeComponent()
    End Sub

    Public Property BranchNo() As String
        Get
            Return _BranchNo
        End Get
        Set(ByVal Value As String)
            _BranchNo = Value
            Dim keypos As Integer
            ' locate returns a 1-based position within field 12 value 1 of the staff record, or 0
            ' when the branch is absent. A position of 3 selects combo index 2, and 0 leaves the
            ' selection unchanged.
            keypos = dms.locate("Staff", _BranchNo, 12, 1)
            If keypos <> 0 Then
                txtBranchNo.SelectedIndex = keypos - 1
            End If
        End Set
    End Property

    Private Sub btnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SvgImageBox2.Click
        Cancelled = True
        Me.Close()
    End Sub

    Private Sub btnLogin_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnLogin.Click
        Try
            Dim PasswordSet As Integer = 0

            ' Reloaded because txtStaffNo_Leave may have changed _staffNo since LoadStaffRecord
            ' last read it.
            dms.createrecord("Staff", "STAFF", _staffNo, clsDmsData.ReadAction.READ_AND_LOCK)

            If Not _ssoValidated Then
                dms.createrecord("PassCheck", "PARAMETERS", "PASSWORD.RULES", clsDmsData.ReadAction.READ_AND_LOCK)

                If dms.get_data("Staff", 9) = String.Empty Then
                    clsDmsData.DmsMsgbox("Invalid Login Attempt!" & vbCrLf & "User has not set password.")
                    Cancelled = True
                    Return
                End If
            End If

            If dms.get_data("Staff", 20) = String.Empty And dms.get_data("Staff", 54) = String.Empty Then
                clsDmsData.DmsMsgbox("Invalid Login Attempt!" & vbCrLf & "User has no privileges.")
                Cancelled = True
                Return
            End If

            If dms.get_data("PassCheck", 5) <> "" Then
                PasswordSet = 1
            End If

            ' A leaver gets a message but Cancelled is not set, so the form stays open for another
            ' attempt.
            If dms.get_data("Staff", 14, 2) <> "" Then
                lblError.Text = "User has left!"
                Exit Sub
            End If

            If txtPassword.Text = dms.get_data("Staff", 9) Or _ssoValidated Then
                DmsStaffNo = _staffNo

            Else
                DmsStaffNo = ""
            End If
            ' Staff 1 without sign-on ignores the stored password entirely. Only a match against
            ' the value returned by WIN.MASTER.PASSWORD authenticates it.
            If _staffNo = "1" And Not _ssoValidated Then
                DmsStaffNo = ""
                dms.CreateRecordOnly("MasterPassword")
                dms.set_data("MasterPassword", 1, 0, 0, 1)
                dms.set_record("MasterPassword", dms.CallProg("WIN.MASTER.PASSWORD", dms.get_record("MasterPassword")))
                If txtPassword.Text = dms.get_data("MasterPassword", 1) Then
                    DmsStaffNo = _staffNo
                End If
            End If
            ' An authenticated 9999 is mapped to staff 1, which also clears its lock flag on the
            ' next step.
            If _staffNo = "9999" AndAlso DmsStaffNo <> "" Then
                DmsStaffNo = "1"
            End If

            ' A blank lock flag is normalised to "0". Staff 1 is always reset, so it can never be
            ' locked out.
            If dms.get_data("Staff", 61, 3) = "" Or DmsStaffNo = "1" Then
                dms.set_data("Staff", 61, 3, 0, "0")
            End If

            If dms.get_data("Staff", 61, 3) = "1" Then
                lblError.Text = "User Is Locked Out"
                Cancelled = True
                Exit Sub

            End If

            ' Failures are counted only when the record exists and PassCheck field 5 sets an
            ' attempt limit. For example, with a limit of "3" and a stored count of 2, tmpNum
            ' becomes 3 and equals the limit, so the lock flag is set and the count is left at 2.
            If dms.get_data("Staff", 1) <> "" And DmsStaffNo = "" And PasswordSet = 1 Then
                If dms.get_data("Staff", 61, 4) = "" Then
                    dms.set_data("Staff", 61, 4, 0, 0)
                End If
                Dim tmpNum As Integer = dms.get_data("Staff", 61, 4)
                tmpNum += 1

                If dms.get_data("PassCheck", 5) = tmpNum Then
                    dms.set_data("Staff", 61, 3, 0, "1")
                Else
                    dms.set_data("Staff", 61, 4, 0, tmpNum)
                End If
                dms.WriteRecord("Staff")

                clsDmsData.DmsMsgbox("Invalid Login Attempt")

                Exit Sub
            End If


            If DmsStaffNo = "" Then
                lblError.Text = "Invalid Login Attempt"
                Exit Sub
            End If

            ' A blank field 61 is treated as a first use: it sets the change flag to 0 and stamps
            ' today's date as the last password change.
            If dms.get_data("Staff", 61) = "" Then
                dms.set_data("Staff", 61, 1, 0, 0)
                dms.set_data("Staff", 61, 2, 0, clsDmsData.Date())
                dms.WriteRecord("Staff")
            End If

            ' A change flag of "1" forces a password change, and cancelling the dialog aborts the
            ' login.
            If dms.get_data("Staff", 61, 1) = "1" Then
                Dim cp As New ChangePassword(_staffNo)
                cp.ShowDialog()
                If cp.ItsOK Then
                    cp.Dispose()
                    cp = Nothing
                Else
                    Exit Sub
                End If
            End If

            ' PassCheck field 6 is a maximum age in clsDmsData.Date units. For example, with an
            ' age of 90 and today at 20000, a stamp below 19910 forces a change, and a non-numeric
            ' stamp is first reset to 0, which forces one too.
            If dms.get_data("PassCheck", 6) <> "" Then
                If Not IsNumeric(dms.get_data("Staff", 61, 2)) Then
                    dms.set_data("Staff", 61, 2, 0, 0)
                End If
                If dms.get_data("Staff", 61, 2) < clsDmsData.Date - dms.get_data("PassCheck", 6) Then
                    Dim cp As New ChangePassword(_staffNo)
                    cp.ShowDialog()
                    If cp.ItsOK Then
                        cp.Dispose()
                        cp = Nothing
                    Else
                        Exit Sub
                    End If
                End If

            End If
            dms.createrecord("StaffAll", "STAFF", _staffNo, clsDmsData.ReadAction.READ_AND_LOCK)
            Cancelled = False
            ' Combo index 0 maps to value position 1 of field 12, matching the order in which
            ' LoadStaffRecord filled the list.
            BranchNo = dms.get_data("StaffAll", 12, 1, txtBranchNo.SelectedIndex + 1)
            ' BranchList rows are offset by one from the branch number, so branch "4" reads row 5,
            ' field 2.
            CompanyNo = dms.get_data("BranchList", 1.0 + BranchNo, 2)
            dms.set_data("StaffAll", 11, 1, 0, clsDmsData.Date)
            ' Clears the failed-attempt counter after a successful login.
            dms.set_data("StaffAll", 61, 4, 0, 0)

            dms.WriteRecord("StaffAll")

            'Get react login info!
            Try
                dms.CreateRecordOnly("p")
                dms.CreateRecordOnly("re")
                dms.set_data("p", 1, 0, 0, _staffNo)
                dms.set_data("p", 2, 0, 0, txtPassword.Text)
                dms.set_data("p", 3, 0, 0, Dns.GetHostName())
                dms.set_data("p", 4, 0, 0, dms.get_data("StaffAll", 12, 1, txtBranchNo.SelectedIndex + 1))
                dms.set_record("re", dms.CallProg("REACT.GET.TOKEN", dms.get_record("p")))
                Token = dms.get_data("re", 1, 0, 0)
            Catch ex As Exception

            End Try

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _staffNo)
            dms.CallProg("WIN.LICENCE.WRITE.STAFF.NO", dms.get_record("tmp"))

            ' An exception from the help-link load reaches the outer Catch, which leaves the form
            ' open even though the staff record has already been written.
            GetHelplinkURLs()

            Me.Close()
        Catch ex As Exception
            lblError.Text = "Unspecified Error in login"
        End Try
    End Sub

    Private Sub frmLogin_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            If Me.DesignMode Then
                ' The integer 1 converts implicitly to "1". Assigning BranchNo runs its setter,
                ' which searches the staff record.
                DmsStaffNo = 1
                BranchNo = 1
                CompanyNo = "01"
            Else
                Cancelled = False
            End If
        Catch ex As Exception
            lblError.Text = "Unspecified Error in login"
        End Try
    End Sub

    Public WriteOnly Property StaffNo As String
        Set(value As String)
            Try

                ' While _NoEvents is True, setting the text cannot make txtStaffNo_Enter disable
                ' the branch list.
                _NoEvents = True
                txtStaffNo.Text = value
                _staffNo = value
                ' LoadStaffRecord is an Async Sub and is not awaited, so this setter finishes as
                ' soon as the sign-on awaits. _ssoValidated may still be False at that moment.
                LoadStaffRecord()
                txtBranchNo.Enabled = True
                txtPassword.Focus()
                _NoEvents = False
            Catch ex As Exception
                lblError.Text = "Unspecified Error in login"
            End Try
        End Set
    End Property

    Private Sub txtStaffNo_Validated(sender As Object, e As EventArgs) Handles txtStaffNo.Validated
        LoadStaffRecord()
    End Sub

    Private Sub txtStaffNo_Enter(sender As Object, e As EventArgs) Handles txtStaffNo.Enter
        ' Editing the staff number disables the branch list until LoadStaffRecord refills it and
        ' enables it again.
        If Not _NoEvents Then txtBranchNo.Enabled = False
    End Sub

    Private Sub GetHelplinkURLs()

        dms.CreateRecordOnly("Helplinks")
        dms.set_data("Helplinks", 1, 0, 0, "FORMS_URL_HELPLINKS")
        dms.set_record("Helplinks", dms.CallProg("WIN.GET.FORM.HELPLINK.URLS", dms.get_record("Helplinks")))

        ' Expects a JSON object whose "Helplinks" array holds objects with Form, VideoURL and
        ' PageURL. A missing key or invalid text throws to the caller.
        Dim urls As JArray = JObject.Parse(dms.get_data("Helplinks", 1, 0, 0))("Helplinks")

        For Each url As JObject In urls
            Dim link As New Helplink
            link.Form = url("Form").ToString
            link.VideoURL = url("VideoURL").ToString
            link.PageURL = url("PageURL").ToString
            Helplinks.Links.Add(link)
        Next


    End Sub
    Private Sub PanelControl1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelControl1.Paint
    End Sub

    Private Sub PanelControl2_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub SvgImageBox2_Click(sender As Object, e As EventArgs) Handles SvgImageBox2.Click

    End Sub

    ''' <summary>
    ''' Leave fires before Validated, so _staffNo is resolved here before txtStaffNo_Validated loads
    ''' the record.
    ''' </summary>
    Private Sub txtStaffNo_Leave(sender As Object, e As EventArgs) Handles txtStaffNo.Leave

        If txtStaffNo.Text = "" Then Exit Sub

        If IsNumeric(txtStaffNo.Text) Then
            _staffNo = txtStaffNo.Text
            Exit Sub
        End If
        ' An email address is exchanged for a staff number through WIN.LOGIN.EMAIL. An unknown
        ' address yields 999, which converts implicitly to "999", and any other non-numeric text
        ' leaves _staffNo unchanged.
        If txtStaffNo.Text.Contains("@") Then
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, txtStaffNo.Text)
            dms.set_record("tmp", dms.CallProg("WIN.LOGIN.EMAIL", dms.get_record("tmp")))
            If dms.get_data("tmp", 1) = "" Then
                _staffNo = 999
                Exit Sub
            End If
            _staffNo = dms.get_data("tmp", 1)
        End If
    End Sub

    Private Async Sub LoadStaffRecord()

        ' Reset first so that a previous sign-on never carries over to a newly entered staff
        ' number.
        _ssoValidated = False
        txtPassword.Properties.NullValuePrompt = "Password"
        Try

            If _staffNo = "" Then Exit Sub
            If Not IsNumeric(_staffNo) And _staffNo <> "" Then
                lblError.Text = "User No Must be numeric"
                txtStaffNo.Text = ""
                _staffNo = ""
                Exit Sub
            End If

            Dim i As Integer
            dms.createrecord("Staff", "STAFF", _staffNo, clsDmsData.ReadAction.READ_AND_LOCK)

            dms.createrecord("BranchList", "PARAMETERS", "BRANCHES.ALL", clsDmsData.ReadAction.READ_AND_LOCK)

            txtBranchNo.Items.Clear()
            ' One list entry per branch in field 12 value 1 of the staff record. For example,
            ' branch 4 is shown as "4 - " followed by field 1 of BranchList row 5.
            For i = 1 To dms.get_Dcount("Staff", 12, 1)
                txtBranchNo.Items.Add(dms.get_datanumeric("Staff", 12, 1, i) & " - " & dms.get_data("BranchList", 1 + dms.get_datanumeric("Staff", 12, 1, i), 1))
            Next
            ' With no branches this throws on the empty list, and the Catch shows the generic
            ' error.
            txtBranchNo.SelectedIndex = 0

            txtBranchNo.Enabled = True

            If _staffNo = "1" Then
                ' Tries a silent sign-on first and falls back to an interactive one. An empty
                ' email means neither succeeded, which rejects staff 1.
                Dim sso As New SingleSignOn("YOUR_CLIENT_ID")
                Dim email = Await sso.TryGetEmailAsync
                If email = "" Then
                    email = Await sso.SignInInteractiveAsync(Me.Handle)
                End If
                If email = "" Then
                    lblError.Text = "Can only sign in with contoso.example login"
                    _staffNo = ""
                    txtStaffNo.Text = ""
                    Exit Sub
                Else
                    _ssoValidated = True
                    txtPassword.Properties.NullValuePrompt = "No Password Required"
                End If

            End If

            If MicrosoftAuthentication Then
                Dim sso As New SingleSignOn("YOUR_CLIENT_ID")
                Dim email = Await sso.TryGetEmailAsync
                If email = "" Then
                    email = Await sso.SignInInteractiveAsync(Me.Handle)
                End If
                ' The signed-in email must equal field 4 value 3 of the staff record. Otherwise
                ' the number is cleared and the loaded "Staff" record is deleted from dms.
                If email = "" Or email <> dms.get_data("Staff", 4, 3) Then
                    lblError.Text = "Can only sign in with Microsoft Validated login"
                    txtStaffNo.Text = ""
                    _staffNo = ""
                    dms.DeleteRecord("Staff")
                Else
                    _ssoValidated = True
                    txtPassword.Properties.NullValuePrompt = "No Password Required"
                End If

            End If



        Catch
            lblError.Text = "Unspecified Error in login"
        End Try

    End Sub
End Class
