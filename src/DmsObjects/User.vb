' Manages the signed-in staff member's session for the desktop client: a licence check with the
' DMS server, an interactive login dialog, and loading the staff, privilege and licensed-product
' records. It also handles branch changes, clock-in and clock-out, logout, activity logging,
' client upgrades and the signed push connection. Session state lives in the shared
' Extensions.Global.DmsUser and Extensions.Global.Settings objects. Most properties read through
' those, so every User instance sees the same session, while each instance keeps its own named
' working records in _dms. Login depends on order. LicenceAvailable must run before the dialog,
' the global user must be published before GetParameters, and the global settings must be set
' before ChangeSkin, because each later step reads what the earlier one stored.
Imports DorleVo
Imports PrideRel
Imports Navigator
Imports Navigator.Core.Common
Imports Navigator.Core.Common.Session_Management
Imports DevExpress.XtraEditors
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins
Imports System.Security.Cryptography

''' <summary>
''' Instances are views over the shared session. UserObj, sessionSettings and Messaging are shared
''' and are replaced by each Login or ServerLogin call. Records such as "User", "Staff", "Licence"
''' and "tmp" live in this instance's _dms only.
''' </summary>
Public Class User
    ''' <summary>
    ''' Built fresh by Login and ServerLogin and then assigned to Extensions.Global.DmsUser. The
    ''' cancel and empty-staff paths publish it too, so the global user reflects the failed login.
    ''' </summary>
    Private Shared UserObj As Extensions.User
    ''' <summary>
    ''' Later steps read records that earlier steps left here. For example, Login reads field 13 of
    ''' the "Licence" record that LicenceAvailable filled in through the same object.
    ''' </summary>
    Private ReadOnly _dms As New clsDmsData
    Private Shared Messaging As UserMessaging
    ''' <summary>
    ''' This shared field stays Nothing until Login or ServerLogin creates it. ChangeBranch writes
    ''' its Skin, so a login must have run first.
    ''' </summary>
    Private Shared sessionSettings As Extensions.InnerSettings
    Private Noselect As Boolean = False
    Public Token As String
    Public Event Refresh()
    Public Shared Diag As New DmsDiagnostics
    ''' <summary>
    ''' Shared across all instances. After one constructor or ServerLogin sets it, later
    ''' constructors may skip setup entirely.
    ''' </summary>
    Public Shared Initialised As Boolean = False

    ''' <summary>
    ''' Appends a line of the form newline, short date, " - ", long time, " : ", then the text. It
    ''' writes only when the log file already exists and never creates it. Any I/O error is
    ''' swallowed, so logging cannot break the caller.
    ''' </summary>
    Public Sub AppendDiagnostics(Text As String, Optional NavEx As DmsNavigatorException = Nothing)
        Try
            If IO.File.Exists(clsDmsData.LogFile) Then
                Using sw As IO.StreamWriter = IO.File.AppendText(clsDmsData.LogFile)
                    sw.Write(vbNewLine & System.DateTime.Now.ToShortDateString() & " - " & DateTime.Now.ToLongTimeString & " : " & Text)
                End Using
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The PARAMETERS record is read only on the first access per instance, because RecordExists
    ''' guards the createrecord call. The field read is the branch number, so branch 3 reads field
    ''' 3. An empty field gives the default "400", which the string-to-Integer return then converts.
    ''' </summary>
    Public ReadOnly Property MinLabHours As Integer
        Get
            If Not _dms.RecordExists("MinLabHours") Then _
            _dms.createrecord("MinLabHours", "PARAMETERS", "MIN.LABOUR.HOURS", clsDmsData.ReadAction.readnew)
            Dim s As String = _dms.get_data("MinLabHours", BranchNo, 0, 0)
            If s = "" Then s = "400"
            Return s
        End Get
    End Property

    Private threads As New Collection

    ''' <summary>
    ''' Returns the field's own Collection, so callers add and remove entries on the shared list
    ''' directly rather than on a copy.
    ''' </summary>
    Public ReadOnly Property ThreadList As Collection
        Get
            Return threads
        End Get
    End Property

    ''' <summary>
    ''' Maps a skin name to a colour name and writes it to titleColour.txt in the app-data folder.
    ''' It always returns True.
    ''' </summary>
    Public Function ChangeSkin(Optional tmpskin As String = "") As Boolean
        Dim selected As String = "Navy"
        Dim skinselected As String
        ' An empty argument falls back to the Skin property, which reads
        ' Extensions.Global.Settings. Those settings must therefore already be set when this is
        ' called without an argument.
        If tmpskin <> "" Then skinselected = tmpskin Else skinselected = Skin
        ' Every branch assigns selected, so the "Navy" starting value never reaches the file. For
        ' example, "Basic" writes "AliceBlue". Colour names need not be unique: two skin names
        ' both map to "LemonChiffon".
        Select Case skinselected

            Case "Basic" : selected = "AliceBlue"
            Case "The Bezier" : selected = "AntiqueWhite"
            Case "WXI" : selected = "Azure"
            Case "WXI Compact" : selected = "Beige"
            Case "Office 2019 Colorful" : selected = "Bisque"
            Case "Office 2019 Black" : selected = "BlanchedAlmond"
            Case "Office 2019 White" : selected = "Cornsilk"
            Case "Office 2019 Dark" : selected = "FloralWhite"
            Case "High Contrast" : selected = "Gainsboro"
            Case "DevExpress Style" : selected = "GhostWhite"
            Case "DevExpress Dark Style" : selected = "Honeydew"
            Case "Office 2016 Colorful" : selected = "Ivory"
            Case "Office 2016 Dark" : selected = "Lavender"
            Case "Office 2016 Black" : selected = "LavenderBlush"
            Case "Office 2013 White" : selected = "LemonChiffon"
            Case "Office 2013 Dark Gray" : selected = "LightBlue"
            Case "Office 2013 Light Gray" : selected = "LightCoral"
            Case "Office 2010 Blue" : selected = "LightCyan"
            Case "Office 2010 Black" : selected = "LightGoldenrodYellow"
            Case "Office 2010 Silver" : selected = "LightGray"
            Case "Visual Studio 2013 Blue" : selected = "LightGreen"
            Case "Visual Studio 2013 Dark" : selected = "LightPink"
            Case "Visual Studio 2013 Light" : selected = "LightSalmon"
            Case "Seven Classic" : selected = "LightSkyBlue"
            Case "Visual Studio 2010" : selected = "LightSlateGray"
            Case "Black" : selected = "LightSteelBlue"
            Case "Blue" : selected = "LightYellow"
            Case "Caramel" : selected = "Linen"
            Case "Coffee" : selected = "MintCream"
            Case "Dark Side" : selected = "MistyRose"
            Case "Darkroom" : selected = "Moccasin"
            Case "Foggy" : selected = "NavajoWhite"
            Case "Glass Oceans" : selected = "OldLace"
            Case "High Contrast(classic)" : selected = "PaleGoldenrod"
            Case "iMaginary" : selected = "PaleGreen"
            Case "Lilian" : selected = "PaleTurquoise"
            Case "Liquid Sky" : selected = "PaleVioletRed"
            Case "London Liquid Sky" : selected = "PapayaWhip"
            Case "Metropolis" : selected = "PeachPuff"
            Case "Metropolis Dark" : selected = "PowderBlue"
            Case "Money Twins" : selected = "RosyBrown"
            Case "Office 2007 Black" : selected = "Seashell"
            Case "Office 2007 Blue" : selected = "SkyBlue"
            Case "Office 2007 Green" : selected = "Snow"
            Case "Office 2007 Pink" : selected = "Thistle"
            Case "Office 2007 Silver" : selected = "Wheat"
            Case "Seven" : selected = "White"
            Case "Sharp" : selected = "WhiteSmoke"
            Case "Sharp Plus" : selected = "Yellow"
            Case "Stardust" : selected = "Aquamarine"
            Case "The Asphalt World" : selected = "Chartreuse"
            Case "Pumpkin" : selected = "Khaki"
            Case "Springtime" : selected = "LemonChiffon"
            Case "Summer" : selected = "MediumSpringGreen"
            Case "Valentine" : selected = "Plum"
            Case "Xmas(Blue)" : selected = "SandyBrown"
            Case "McSkin" : selected = "SpringGreen"
            Case "Blueprint" : selected = "Tan"
            Case "Whiteprint" : selected = "Tomato"
            Case "NavigatorStandard.v1" : selected = "Turquoise"
            ' Any name not listed is written to the file unchanged. This lets a colour name passed
            ' directly in tmpskin go straight through.
            Case Else : selected = skinselected
        End Select

        ' WriteAllText replaces the whole file on each call, so the file only ever holds the
        ' latest colour.
        System.IO.File.WriteAllText(Core.Common.Helpers.FolderHelper.AppDataDirectory & "\titleColour.txt", selected)

        ' The look-and-feel skin is set to one fixed name whatever was selected. The chosen branch
        ' skin is carried only by the colour written above.
        UserLookAndFeel.Default.SkinName = "WXI"
        CommonSkins.GetSkin(UserLookAndFeel.Default.ActiveLookAndFeel)
        Return True
    End Function

    ''' <summary>
    ''' Invalidates every open XtraForm so each one repaints with the current look and feel. Forms
    ''' of other types are not touched.
    ''' </summary>
    Public Sub ApplySkins()
        For Each form As XtraForm In Application.OpenForms.OfType(Of XtraForm)()

            form.Invalidate()
        Next
    End Sub

    ''' <summary>
    ''' Runs when this instance raises BranchChanged inside ChangeBranch, after ChangeSkin has
    ''' rewritten the colour file, so open forms repaint with it.
    ''' </summary>
    Private Sub BranchChangedHandler() Handles Me.BranchChanged
        ApplySkins()
    End Sub

    ''' <summary>
    ''' Sets up this instance from whichever source is available. In order, it tries an existing
    ''' initialised session, then a fixed server login, then the shared global user, and otherwise
    ''' starts an empty logged-out user.
    ''' </summary>
    Public Sub New(Optional Server As Boolean = False)
        AppendDiagnostics("DmsObjects.User.New(Server=" & Server.ToString)
        AppendDiagnostics(" -- Initialised=" & Initialised.ToString)

        ' Both conditions are needed. Initialised is shared, but the record check runs against
        ' this instance's own _dms.
        If Initialised And _dms.RecordExists("LicencedProducts") Then
            AppendDiagnostics("DmsObjects.User.New() - Initialised already and has LicencedProducts record")
            AppendDiagnostics("-- exiting sub New()")
            Exit Sub
        End If
        ' Server mode never shows a dialog. ServerLogin fills in a fixed staff, company and branch
        ' and sets Initialised itself, which is why this path exits before the end of the
        ' constructor.
        If Server Then
            AppendDiagnostics("DmsObjects.User.New() - Will Call User.ServerLogin() !")
            m_ServerLogin = True

            ServerLogin()
            AppendDiagnostics("DmsObjects.User.New() after ServerLogin() - Exiting Sub!")
            Exit Sub
        End If
        ' Rebuilds this instance's Staff, Privilege, LicencedProducts and SystemParameters records
        ' from the strings cached on the global user and settings. This avoids reading them from
        ' the server again.
        If Not IsNothing(Extensions.Global.DmsUser) Then
            AppendDiagnostics("DmsObjects.User.New(Optional ByVal Server As Boolean = False) - Using Static Variable")
            _dms.createrecord("Staff", "STAFF", Extensions.Global.DmsUser.StaffNo, 1)
            _dms.CreateRecordOnly("Privilege")
            _dms.CreateRecordOnly("LicencedProducts")
            _dms.Get_record("Staff").StringVal = StaffRecord.StringVal
            _dms.get_record("Privilege").StringVal = PrivilegeRecord
            AppendDiagnostics(" -- Privilege Record: " & Extensions.Global.DmsUser.PrivilegeRecord)
            ' Licence and system-parameter copies are each wrapped separately. A failure in either
            ' is logged, and the other copy still happens.
            Try
                _dms.Get_record("LicencedProducts").StringVal = Extensions.Global.DmsUser.Licence
            Catch ex As Exception
                AppendDiagnostics("DmsObjects.User.New(Optional ByVal Server As Boolean = False) - Error getting Licenced Products: " & ex.Message)
            End Try
            Try
                _dms.Get_record("SystemParameters").StringVal = Extensions.Global.Settings.SystemParameters
            Catch ex As Exception
                AppendDiagnostics("DmsObjects.User.New(Optional ByVal Server As Boolean = False) - Error getting SystemParameters: " & ex.Message)
            End Try
            ' A cached user with no staff number is treated as logged out. Login will then go
            ' through the dialog.
            If Extensions.Global.DmsUser.StaffNo = "" Then
                Extensions.Global.DmsUser.LoggedIn = False
                Try
                    AppendDiagnostics("DmsObjects.User.New() m_StaffNo is NULL - Deleting Settings File!")
                Catch
                End Try
            End If
        Else
            ' No global user exists yet. A logged-out user is published so the properties that
            ' read Extensions.Global.DmsUser have an object to read.
            UserObj = New Extensions.User
            AppendDiagnostics("DmsObjects.User.New() - login date changed, setting logged in to false and deleting settings file...")
            UserObj.LoggedIn = False
            Extensions.Global.DmsUser = UserObj
            Try
                ' Deletes the vehicleoptions.txt file from the temp-docs folder. Errors are
                ' ignored.
                If System.IO.File.Exists(Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, "vehicleoptions.txt")) Then
                    System.IO.File.Delete(Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, "vehicleoptions.txt"))
                End If
            Catch

            End Try
        End If
        Initialised = True
    End Sub

    ''' <summary>
    ''' Returns True when a usable session exists or a fresh dialog login succeeds, and False on
    ''' cancel, licence refusal, an empty staff number or an exception. With NewLogin True, the
    ''' dialog is shown even if already logged in.
    ''' </summary>
    Public Function Login(Optional ByRef NewLogin As Boolean = False) As Boolean
        ' At design time the method returns True without contacting the server, so forms that
        ' create a User can open in the designer.
        If System.ComponentModel.LicenseManager.UsageMode = ComponentModel.LicenseUsageMode.Designtime Then
            Return True

        Else
            ' New shared objects are made on every call, including the already-logged-in path. The
            ' global user is only replaced later, if the dialog path runs.
            UserObj = New Extensions.User
            sessionSettings = New Extensions.InnerSettings

            ' The already-logged-in shortcut applies only when a login was not forced.
            If LoggedIn And Not NewLogin Then

                ' A logged-in user without a global session id asks the server through
                ' WIN.CHECK.SESSION, sending the IP address and host name. Field 8 of the reply is
                ' the session id.
                If Extensions.Global.DmsUser.GlobalSessionId = "" Then

                    _dms.CreateRecordOnly("SessionRec")
                    _dms.set_data("SessionRec", 1, 0, 0, _dms.IpAddress)
                    _dms.set_data("SessionRec", 2, 0, 0, Net.Dns.GetHostName)
                    AppendDiagnostics("DmsObjects.User.LicenceAvailable() calling WIN.CHECK.SESSION...")
                    _dms.Set_record("SessionRec", _dms.CallProg("WIN.CHECK.SESSION", _dms.get_record("SessionRec")))
                    Extensions.Global.DmsUser.GlobalSessionId = _dms.get_data("SessionRec", 8, 0, 0)
                    ' An empty id marks the user logged out, so the dialog below runs. A non-empty
                    ' id returns True at once, skipping clock-in and messaging setup.
                    If Extensions.Global.DmsUser?.GlobalSessionId = "" Then Extensions.Global.DmsUser.LoggedIn = False Else Return True
                Else
                    Return True
                End If
            End If

            If ComponentModel.LicenseManager.UsageMode <> ComponentModel.LicenseUsageMode.Designtime Then
                Extensions.Global.ClientVersion = System.Reflection.Assembly.GetEntryAssembly().GetName().Version.ToString
            End If

            If Not LoggedIn Or NewLogin Then
                ' LicenceAvailable must succeed first. It fills the "Licence" record, the session
                ' id and the server version that the rest of this path uses.
                If Not LicenceAvailable() Then
                    DorleVo.clsDmsData.DmsMsgbox("All licences in use - please advise your manager! (" & _dms.IpAddress & ")", vbExclamation, "Licence Unavailable")
                    AppendDiagnostics("DmsObjects.User.Login() - LicenceAvailable=FALSE, returning FALSE")
                    Return False
                Else
                    AppendDiagnostics("DmsObjects.User.Login() - creating Login form...")
                    Try
                        Try
                            ' Any running push connection is stopped before the dialog. It is
                            ' restarted afterwards with a URL carrying the new staff number.
                            If PushServices.Push IsNot Nothing Then PushServices.Push.Stop()

                        Catch
                        End Try
                        Dim log As New frmLogin
                        ' Pre-fills the dialog with the current staff and branch. A branch of 0,
                        ' which BranchNo returns for unparsable values, is not passed in.
                        If IsNumeric(StaffNo) Then log.StaffNo = StaffNo
                        If IsNumeric(BranchNo) And BranchNo > 0 Then log.BranchNo = BranchNo
                        ' The login form's authentication option is turned on when field 13 of the
                        ' licence reply is "1".
                        If _dms.get_data("Licence", 13, 0, 0) = "1" Then log.MicrosoftAuthentication = True
                        log.ShowDialog()
                        ' On cancel, fields 1 to 4 of this machine's User record are blanked and
                        ' written back. WIN.LOGOFF is then called with the IP address and host
                        ' name, as in Logout, and the global user is replaced with an emptied one.
                        If log.Cancelled Then
                            Try
                                If PushServices.Push IsNot Nothing Then PushServices.Push.Stop()
                            Catch
                            End Try

                            AppendDiagnostics("DmsObjects.User.Login() - Login form has been cancelled!")
                            _dms.set_data("User", 1, 0, 0, "")
                            _dms.set_data("User", 2, 0, 0, "")
                            _dms.set_data("User", 3, 0, 0, "")
                            _dms.set_data("User", 4, 0, 0, "")
                            _dms.WriteRecord("User")
                            _dms.CreateRecordOnly("Licence")
                            _dms.set_data("Licence", 1, 0, 0, _dms.IpAddress)
                            _dms.set_data("Licence", 2, 0, 0, Net.Dns.GetHostName)
                            _dms.CallProg("WIN.LOGOFF", _dms.get_record("Licence"))
                            UserObj.LoggedIn = False
                            UserObj.StaffNo = ""
                            UserObj.CompanyNo = ""
                            UserObj.BranchNo = ""
                            Login = False
                            UserObj.GlobalSessionId = ""
                            Extensions.Global.DmsUser = UserObj
                            AppendDiagnostics("DmsObjects.User.Login() - deleting settings file...")
                            log.Dispose()

                            Return False
                        End If
                        ' The identifiers and token come from the dialog. Staff, company and
                        ' branch are stored as strings on UserObj.
                        UserObj.StaffNo = log.DmsStaffNo
                        UserObj.CompanyNo = log.CompanyNo
                        UserObj.BranchNo = log.BranchNo
                        UserObj.Token = log.Token

                        Try
                            ' If building the URL or restarting push throws, the exception is
                            ' ignored and login continues without push.
                            Dim url As String = BuildWebSocketUrl()
                            PushServices.Push.Restart(New Uri(url))

                        Catch ex As Exception

                        End Try
                        ' Saves the token to the persistent settings so it is available outside
                        ' this session.
                        Dim settings As New DorleVo.PersistentSettings
                        settings.Settings.Token = log.Token
                        settings.saveSettings()
                        ' The User record is keyed per machine, for example "USER*PC7". Field 1
                        ' holds the date, field 2 the staff, field 3 the company, field 4 the
                        ' branch and field 5 the skin. Logout and cancel later blank fields 1 to 4
                        ' only.
                        _dms.createrecord("User", "PARAMETERS", "USER*" & Environment.MachineName, 2)
                        ' The skin is stored per branch, for example "DEVEXPRESS.ACTIVESKIN.2" for
                        ' branch "2". Field 1 is copied into the session settings and into field 5
                        ' of the User record.
                        _dms.createrecord("skin", "PARAMETERS", "DEVEXPRESS.ACTIVESKIN." & UserObj.BranchNo, clsDmsData.ReadAction.readnew)
                        sessionSettings.Skin = _dms.get_data("skin", 1, 0, 0)
                        _dms.set_data("User", 1, 0, 0, clsDmsData.Date())
                        _dms.set_data("User", 2, 0, 0, UserObj.StaffNo)
                        _dms.set_data("User", 3, 0, 0, UserObj.CompanyNo)
                        _dms.set_data("User", 4, 0, 0, UserObj.BranchNo)
                        _dms.set_data("User", 5, 0, 0, sessionSettings.Skin)
                        AppendDiagnostics("DmsObjects.User.Login() - Using new values...")
                        AppendDiagnostics("-- Staff Number : " & UserObj.StaffNo)
                        AppendDiagnostics("-- Branch       : " & UserObj.BranchNo)
                        AppendDiagnostics("-- Company      : " & UserObj.CompanyNo)
                        _dms.WriteRecord("User")
                        ' If the dialog returned no staff number, the logged-out user and settings
                        ' are still published and the session manager is still told to log in. The
                        ' method then returns False.
                        If UserObj.StaffNo = "" Then
                            UserObj.LoggedIn = False
                            Try
                                UserObj.LoginDate = ""
                            Catch
                            End Try

                            Extensions.Global.DmsUser = UserObj
                            Extensions.Global.Settings = sessionSettings
                            NavigatorSessionManager.Login(New ConnectionSettings)
                            AppendDiagnostics("DmsObjects.User.Login() - destroying Login form and returning FALSE")
                            log.Close()
                            log.Dispose()
                            log = Nothing
                            Login = False
                            Exit Function
                        End If
                        ' The staff record supplies the shift times in field 64, values 1 and 2,
                        ' with "28800" and "64800" used when they are empty. It also supplies the
                        ' name in field 1 and the email address in field 4, value 3.
                        _dms.createrecord("Staff", "STAFF", UserObj.StaffNo, 1)
                        UserObj.ShiftStartTime = _dms.get_data("Staff", 64, 1, 0)
                        If UserObj.ShiftStartTime = "" Then UserObj.ShiftStartTime = "28800"
                        UserObj.ShiftEndTime = _dms.get_data("Staff", 64, 2, 0)
                        If UserObj.ShiftEndTime = "" Then UserObj.ShiftEndTime = "64800"
                        UserObj.StaffName = _dms.get_data("Staff", 1, 0, 0)
                        ' The privilege record is chosen by staff field 20. Staff field 54 is then
                        ' written into privilege field 2, which is the field HasPrivilege
                        ' searches.
                        _dms.createrecord("Privilege", "PROFILE.TABLES,MENU.TEMPLATES", _dms.get_data("Staff", 20, 0, 0), 1)
                        _dms.set_data("Privilege", 2, -1, 0, _dms.get_data("Staff", 54, 0, 0))
                        _dms.createrecord("LicencedProducts", "PARAMETERS", "LICENCED.PRODUCTS", 1)
                        AppendDiagnostics("DmsObjects.User.Login() - updating DorleVo.Settings....")
                        ' The raw record strings are cached on the user so that another User
                        ' instance's constructor can rebuild its records without a server read.
                        With UserObj
                            .LoginDate = clsDmsData.Date()
                            .StaffRecord = _dms.get_record("Staff").StringVal
                            .PrivilegeRecord = _dms.get_record("Privilege").StringVal
                            .Licence = _dms.get_record("LicencedProducts").StringVal
                            .Email = _dms.get_data("Staff", 4, 3, 0)
                        End With
                        UserObj.LoggedIn = True
                        ' The user must be published before GetParameters, because GetParameters
                        ' sends StaffNo and BranchNo, which read Extensions.Global.DmsUser.
                        Extensions.Global.DmsUser = UserObj
                        Extensions.Global.DmsUser.Token = log.Token
                        Token = log.Token
                        AppendDiagnostics("DmsObjects.User.Login() - calling GetParameters...")
                        GetParameters()
                        AppendDiagnostics("DmsObjects.User.Login() - saving settings DorleVo.Settings.saveSettings")
                        ' The settings must be published before ChangeSkin, because with no
                        ' argument ChangeSkin reads Skin from Extensions.Global.Settings.
                        Extensions.Global.Settings = sessionSettings

                        NavigatorSessionManager.Login(New ConnectionSettings)
                        AppendDiagnostics("Closing login form...")
                        log.Close()
                        log.Dispose()
                        log = Nothing
                        ChangeSkin()

                    Catch ex As Exception

                        AppendDiagnostics("DmsObjects.User.Login() - Error in Login(): " & ex.Message)
                        UserObj.LoggedIn = False
                        Return False
                    End Try
                End If
            End If
            ' This point is reached only after a successful dialog login. The already-logged-in
            ' paths return earlier and the failure paths return False.
            AppendDiagnostics("DmsObjects.User.Login() - calling ClockIn()...")
            ClockIn()
            AppendDiagnostics("DmsObjects.User.Login() - deleting temp files...")
            ' Clears the temp forms folder, then starts messaging for the new staff number.
            Core.Common.Helpers.FolderHelper.ClearDirectory(Core.Common.Helpers.FolderHelper.TempFormsDirectory)
            Messaging = New UserMessaging(UserObj.StaffNo)
            Threading.Thread.Sleep(2000)
            Return UserObj.LoggedIn
        End If
    End Function

    Public Event MessagesUpdated()

    ''' <summary>
    ''' Returns Nothing until a login has created Messaging. The setter discards whatever is
    ''' assigned.
    ''' </summary>
    Public Property MessageCount As String
        Get
            Return Messaging?.NumberOfMessages
        End Get
        Set(value As String)
        End Set
    End Property

    Public Event BranchChanged()

    ''' <summary>
    ''' Shows the branch picker. Cancelling changes nothing.
    ''' </summary>
    Public Sub ChangeBranch()
        Dim branch As New frmSelectBranch(Me)

        ' On OK, the global branch and company are updated before the User record is refilled, so
        ' fields 2 to 4 carry the new values.
        If branch.ShowDialog() = DialogResult.OK Then
            Extensions.Global.DmsUser.BranchNo = branch.BranchNo
            Extensions.Global.DmsUser.CompanyNo = branch.CompanyNo
            _dms.createrecord("User", "PARAMETERS", "USER*" & Environment.MachineName, 2)
            _dms.createrecord("skin", "PARAMETERS", "DEVEXPRESS.ACTIVESKIN." & Extensions.Global.DmsUser.BranchNo, clsDmsData.ReadAction.readnew)
            sessionSettings.Skin = _dms.get_data("skin", 1, 0, 0)
            _dms.set_data("User", 1, 0, 0, clsDmsData.Date())
            _dms.set_data("User", 2, 0, 0, Extensions.Global.DmsUser.StaffNo)
            _dms.set_data("User", 3, 0, 0, Extensions.Global.DmsUser.CompanyNo)
            _dms.set_data("User", 4, 0, 0, Extensions.Global.DmsUser.BranchNo)
            _dms.set_data("User", 5, 0, 0, sessionSettings.Skin)
            ' The skin is read per branch, so the title colour follows the new branch. ChangeSkin
            ' rewrites the colour file before BranchChanged makes the open forms repaint.
            ChangeSkin(_dms.get_data("skin", 1, 0, 0))


            RaiseEvent BranchChanged()

            ' System parameters are refetched for the same staff number and new branch, replacing
            ' the global copy, before Refresh is raised so listeners see the new values.
            _dms.WriteRecord("User")
            _dms.CreateRecordOnly("syspars")
            _dms.CreateRecordOnly("tmp")
            _dms.set_data("tmp", 1, 0, 0, Extensions.Global.DmsUser.StaffNo)
            _dms.set_data("tmp", 2, 0, 0, Extensions.Global.DmsUser.BranchNo)
            _dms.Set_record("syspars", _dms.CallProg("WIN.GET.STANDARD.PARAMETERS", _dms.get_record("tmp")))

            Extensions.Global.Settings.SystemParameters = _dms.get_record("syspars").StringVal
            RaiseEvent Refresh()
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Copies the branch's page and email header and footer images from the server forms folder
    ''' into the temp forms folder.
    ''' </summary>
    Private Sub SetFrontPageImage()
        Dim imageName As String = $"Pageheader{Extensions.Global.DmsUser.BranchNo}.jpg"
        Dim ImageArray() As Byte
        Dim mstream As System.IO.FileStream
        Try
            ' All four copies run only when the page header is not yet cached locally, so the
            ' header's presence stands in for the whole set.
            If Not System.IO.File.Exists(Core.Common.Helpers.FolderHelper.CombinedPath(Core.Common.Helpers.FolderHelper.TempFormsDirectory, imageName)) Then
                ImageArray = _dms.ReadFile(Core.Common.Helpers.FolderHelper.CombinedPath(Core.Common.Helpers.FolderHelper.ServerFormsDirectory, imageName))

                ' ReadFile returning Nothing skips that image, so a branch without one of the
                ' images does not stop the others.
                If Not IsNothing(ImageArray) Then
                    mstream = System.IO.File.Create(Core.Common.Helpers.FolderHelper.CombinedPath(Core.Common.Helpers.FolderHelper.TempFormsDirectory, imageName))
                    mstream.Write(ImageArray, 0, ImageArray.Length)
                    mstream.Close()
                End If

                imageName = $"Pagefooter{Extensions.Global.DmsUser.BranchNo}.jpg"
                ImageArray = _dms.ReadFile(Core.Common.Helpers.FolderHelper.CombinedPath(Core.Common.Helpers.FolderHelper.ServerFormsDirectory, imageName))

                If Not IsNothing(ImageArray) Then
                    mstream = System.IO.File.Create(Core.Common.Helpers.FolderHelper.CombinedPath(Core.Common.Helpers.FolderHelper.TempFormsDirectory, imageName))
                    mstream.Write(ImageArray, 0, ImageArray.Length)
                    mstream.Close()
                End If

                imageName = $"Emailheader{Extensions.Global.DmsUser.BranchNo}.jpg"
                ImageArray = _dms.ReadFile(Core.Common.Helpers.FolderHelper.CombinedPath(Core.Common.Helpers.FolderHelper.ServerFormsDirectory, imageName))

                If Not IsNothing(ImageArray) Then
                    mstream = System.IO.File.Create(Core.Common.Helpers.FolderHelper.CombinedPath(Core.Common.Helpers.FolderHelper.TempFormsDirectory, imageName))
                    mstream.Write(ImageArray, 0, ImageArray.Length)
                    mstream.Close()
                End If

                imageName = $"Emailfooter{Extensions.Global.DmsUser.BranchNo}.jpg"
                ImageArray = _dms.ReadFile(Core.Common.Helpers.FolderHelper.CombinedPath(Core.Common.Helpers.FolderHelper.ServerFormsDirectory, imageName))

                If Not IsNothing(ImageArray) Then
                    mstream = System.IO.File.Create(Core.Common.Helpers.FolderHelper.CombinedPath(Core.Common.Helpers.FolderHelper.TempFormsDirectory, imageName))
                    mstream.Write(ImageArray, 0, ImageArray.Length)
                    mstream.Close()
                End If
            End If
        Catch ex As Exception
            ' Any failure while copying ends the remaining copies and shows a message naming the
            ' branch.
            If Diag IsNot Nothing Then
                Diag.ShowMsg("Changed branch picture - " & BranchNo & "!")
            End If
        End Try


        mstream = Nothing
        ' The general image is "frontpage.jpg" and the branch image adds the branch number, for
        ' example "frontpage3.jpg" for branch 3.
        Dim menuPic As String = "frontpage.jpg"
        Dim branchPic As String = $"frontpage{BranchNo}.jpg"

        Try
            Dim frontArray() As Byte = _dms.ReadFile(Core.Common.Helpers.FolderHelper.CombinedPath(Core.Common.Helpers.FolderHelper.ServerFormsDirectory, menuPic))
            Dim branchArray() As Byte = _dms.ReadFile(Core.Common.Helpers.FolderHelper.CombinedPath(Core.Common.Helpers.FolderHelper.ServerFormsDirectory, branchPic))

            Dim Front As System.IO.FileStream
            Dim Branch As System.IO.FileStream

            Try
                Front = System.IO.File.Create(Core.Common.Helpers.FolderHelper.CombinedPath(Core.Common.Helpers.FolderHelper.ServerFormsDirectory, menuPic))
                Front.Write(frontArray, 0, frontArray.Length)

                Try
                    Branch = System.IO.File.Create(Core.Common.Helpers.FolderHelper.CombinedPath(Core.Common.Helpers.FolderHelper.ServerFormsDirectory, branchPic))
                    Branch.Write(branchArray, 0, branchArray.Length)

                Catch ex As Exception

                Finally
                    If Not IsNothing(Front) Then
                        Front.Close()
                    End If
                    If Not IsNothing(Branch) Then
                        Branch.Close()
                    End If
                End Try

            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Logs in without a dialog as staff "1", company "01", branch 1. It writes this machine's User
    ''' record, loads the staff, privilege and licence records, fetches parameters, then publishes
    ''' the user and settings. It always returns True unless an exception escapes.
    ''' </summary>
    Public Function ServerLogin() As Boolean
        AppendDiagnostics("DmsObjects.User.ServerLogin() - Begin")
        UserObj = New Extensions.User
        sessionSettings = New Extensions.InnerSettings
        m_ServerLogin = True
        UserObj.StaffNo = "1"
        UserObj.CompanyNo = "01"
        UserObj.BranchNo = 1
        ' The User record is written before the staff record is read. Field 5, the skin, is left
        ' unchanged here.
        _dms.createrecord("User", "PARAMETERS", "USER*" & Environment.MachineName, 2)
        _dms.set_data("User", 1, 0, 0, clsDmsData.Date())
        _dms.set_data("User", 2, 0, 0, UserObj.StaffNo)
        _dms.set_data("User", 3, 0, 0, UserObj.CompanyNo)
        _dms.set_data("User", 4, 0, 0, UserObj.BranchNo)
        AppendDiagnostics("DmsObjects.User.ServerLogin() Writing USER*" & Environment.MachineName & " to PARAMETERS")
        _dms.WriteRecord("User")
        AppendDiagnostics("DmsObjects.User.ServerLogin() Reading STAFF record...")
        _dms.createrecord("Staff", "STAFF", UserObj.StaffNo, 1)
        UserObj.ShiftStartTime = _dms.get_data("Staff", 64, 1, 0)
        If UserObj.ShiftStartTime = "" Then UserObj.ShiftStartTime = "28800"
        UserObj.ShiftEndTime = _dms.get_data("Staff", 64, 2, 0)
        If UserObj.ShiftEndTime = "" Then UserObj.ShiftEndTime = "64800"
        UserObj.StaffName = _dms.get_data("Staff", 1, 0, 0)
        _dms.createrecord("Privilege", "PROFILE.TABLES,MENU.TEMPLATES", _dms.get_data("Staff", 20, 0, 0), 1)
        ' Staff field 54 is joined onto privilege field 2 with a value mark, so HasPrivilege's
        ' search of field 2 also finds codes held on the staff record.
        Dim str As String = _dms.get_data("Privilege", 2, 0, 0) & clsDmsData.VM & _dms.get_data("Staff", 54, 0, 0)
        _dms.set_data("Privilege", 2, 0, 0, str)
        _dms.createrecord("LicencedProducts", "PARAMETERS", "LICENCED.PRODUCTS", 1)
        AppendDiagnostics("DmsObjects.User.ServerLogin() calling DorleVo.Settings.getSettings()...")
        AppendDiagnostics("DmsObjects.User.ServerLogin() using the following settings:")
        AppendDiagnostics("-- Staff Number: " & UserObj.StaffNo)
        AppendDiagnostics("-- Company     : " & UserObj.CompanyNo)
        AppendDiagnostics("-- Branch No   : " & UserObj.BranchNo)
        AppendDiagnostics("-- Login Date  : " & clsDmsData.Date())
        UserObj.StaffRecord = _dms.get_record("Staff").StringVal
        UserObj.PrivilegeRecord = _dms.get_record("Privilege").StringVal
        UserObj.Licence = _dms.get_record("LicencedProducts").StringVal
        AppendDiagnostics("DmsObjects.User.ServerLogin() - calling GetParameters()")
        GetParameters()
        AppendDiagnostics("DmsObjects.User.ServerLogin() saving settings DorleVo.Settings.saveSettings()...")
        AppendDiagnostics("DmsObjects.User.ServerLogin() setting LoggedIn=TRUE, Initialised=TRUE")
        ' Initialised is set so later constructors take their early exit, and the session manager
        ' is logged in last.
        UserObj.LoggedIn = True
        Initialised = True
        Extensions.Global.DmsUser = UserObj
        Extensions.Global.Settings = sessionSettings

        NavigatorSessionManager.Login(New ConnectionSettings)
        Return True
    End Function

    ''' <summary>
    ''' Sends the staff number in field 1 and the branch in field 2 to WIN.GET.STANDARD.PARAMETERS.
    ''' The reply is kept as this instance's SystemParameters record and its string form is stored
    ''' in the shared session settings.
    ''' </summary>
    Private Sub GetParameters()
        _dms.CreateRecordOnly("SystemParameters")
        _dms.CreateRecordOnly("tmp")
        _dms.set_data("tmp", 1, 0, 0, StaffNo)
        _dms.set_data("tmp", 2, 0, 0, BranchNo)
        AppendDiagnostics("DmsObjects.User.GetParameters() - calling WIN.GET.STANDARD.PARAMETERS")
        _dms.Set_record("SystemParameters", _dms.CallProg("WIN.GET.STANDARD.PARAMETERS", _dms.get_record("tmp")))
        sessionSettings.SystemParameters = _dms.get_record("SystemParameters").StringVal
    End Sub

    Private m_ServerLogin As Boolean = False

    ''' <summary>
    ''' Logs StaffNo and BranchNo only. The login itself is done by Login(NewLogin).
    ''' </summary>
    Public Function Login(StaffNo As String, BranchNo As String, NewLogin As Boolean) As Boolean
        AppendDiagnostics("DmsObjcets.User.Login(ByVal StaffNo As String, ByVal BranchNo As String, ByVal NewLogin As Boolean) - Begin...")
        AppendDiagnostics("-- Newlogin=" & NewLogin.ToString)
        AppendDiagnostics("-- StaffNo=" & StaffNo)
        AppendDiagnostics("-- BranchNo=" & BranchNo)
        AppendDiagnostics("DmsObjects.User.Login() - calling base version of Login()...")
        Return Login(NewLogin)
    End Function

    ''' <summary>
    ''' Clears the temp log folder. Logout calls this on every logout.
    ''' </summary>
    Private Shared Sub DeleteApplog()
        Core.Common.Helpers.FolderHelper.ClearDirectory(Core.Common.Helpers.FolderHelper.TempLogDirectory)
    End Sub

    ''' <summary>
    ''' A missing folder does nothing. Each file is deleted separately, so one locked file is logged
    ''' and the rest are still removed.
    ''' </summary>
    Private Sub DeleteFilesFromFolder(Folder As String)
        If IO.Directory.Exists(Folder) Then
            Dim files = IO.Directory.GetFiles(Folder)
            For Each file In files
                Try
                    IO.File.Delete(file)
                Catch ex As Exception
                    AppendDiagnostics("DmsObjects.User.DeleteFilesFromFolder() - error deleting temp file: " & file & " - " & ex.Message)
                End Try
            Next
        End If
    End Sub

    ''' <summary>
    ''' Flag 1 in field 2 of the WIN.ATTENDANCE request is clock-in. Logout sends "0" for clock-out.
    ''' Returns True only when field 1 of the reply is "1".
    ''' </summary>
    Public Function ClockIn() As Boolean
        _dms.CreateRecordOnly("tmp")
        _dms.set_data("tmp", 1, 0, 0, StaffNo)
        _dms.set_data("tmp", 2, 0, 0, 1)
        _dms.CreateRecordOnly("Result")
        _dms.Set_record("Result", _dms.CallProg("WIN.ATTENDANCE", _dms.get_record("tmp")))
        If _dms.get_data("Result", 1, 0, 0) = "1" Then Return True Else Return False
    End Function

    ''' <summary>
    ''' This and the following string properties read the shared global user, not this instance, so
    ''' all User instances report the same session.
    ''' </summary>
    Public ReadOnly Property StaffNo As String
        Get
            Dim myString As String
            myString = Extensions.Global.DmsUser.StaffNo
            Return myString
        End Get
    End Property

    Public ReadOnly Property CompanyNo As String
        Get
            Dim myString As String
            myString = Extensions.Global.DmsUser.CompanyNo
            Return myString
        End Get
    End Property

    ''' <summary>
    ''' Unlike the properties around it, this returns this instance's own "Staff" record from _dms.
    ''' </summary>
    Public ReadOnly Property StaffRecord As DynamicArray
        Get

            Return _dms.get_record("Staff")

        End Get
    End Property

    Public ReadOnly Property ShiftStartTime As String
        Get
            Dim myString As String
            myString = Extensions.Global.DmsUser.ShiftStartTime
            Return myString
        End Get
    End Property

    Public ReadOnly Property ShiftEndTime As String
        Get
            Dim myString As String
            myString = Extensions.Global.DmsUser.ShiftEndTime
            Return myString
        End Get
    End Property

    Public ReadOnly Property StaffName As String
        Get
            Return Extensions.Global.DmsUser.StaffName
        End Get
    End Property

    Public ReadOnly Property Email As String
        Get
            Return Extensions.Global.DmsUser.Email
        End Get
    End Property

    Public ReadOnly Property LoggedIn As Boolean
        Get
            Return Extensions.Global.DmsUser.LoggedIn
        End Get
    End Property

    Public ReadOnly Property LoginDate As String
        Get
            Return Extensions.Global.DmsUser.LoginDate
        End Get
    End Property

    Public ReadOnly Property GlobalSessionId As String
        Get
            Return Extensions.Global.DmsUser.GlobalSessionId
        End Get
    End Property

    Public ReadOnly Property PrivilegeRecord As String
        Get
            Return Extensions.Global.DmsUser.PrivilegeRecord
        End Get
    End Property

    ''' <summary>
    ''' The numbers are the codes AddActivity stores in field 2 of the activity log. They are not in
    ''' sequence, so add new members with an explicit value.
    ''' </summary>
    Public Enum ActivityType
        Diary_Entry = 93
        Demo_Drive = 6
        Verbal_Quote = 7
        Standard_Letter = 8
        Workshop_Job = 20
        Parts_Invoice = 10
        Sales_Quotation = 4
        Vehicle_Invoice = 30
        Sales_Ledger_Invoice = 40
        Sales_Order = 3
        Sales_Follow_Up = 5
        Note = 9
        Customer_Contact = 1
        Add_Hotlist = 91
        Remove_Hotlist = 92
    End Enum

    Public ReadOnly Property Skin As String
        Get
            Return Extensions.Global.Settings.Skin
        End Get
    End Property

    ''' <summary>
    ''' The default property, so user("NAME") looks up a system parameter. Names are held in field 1
    ''' and values in field 2 at the same position.
    ''' </summary>
    Default Public ReadOnly Property Parameter(ParameterName As String) As String
        Get
            ' Parameters are refetched from the server on every read, so each lookup is a round
            ' trip.
            GetParameters()
            Dim pos As Integer = 0
            AppendDiagnostics("DmsObjects.User.Parameter() - Parameters obtained from SystemParameters:")
            AppendDiagnostics(_dms.get_record("SystemParameters").StringVal)
            AppendDiagnostics("DmsObjects.User.Parameter() - Obtaining: " & ParameterName)
            Try
                ' If Locate throws, pos stays 0 and the result is an empty string. A missing name
                ' gives the same result.
                pos = _dms.Locate("SystemParameters", ParameterName, 1, 0)
            Catch
            End Try
            ' If the name is the 3rd value of field 1, the result is the 3rd value of field 2.
            If pos > 0 Then
                Return _dms.get_data("SystemParameters", 2, pos, 0)
            Else
                Return String.Empty
            End If

        End Get
    End Property

    ''' <summary>
    ''' Parses the global branch string. "07" gives 7, while "" or a non-number gives 0, which
    ''' callers such as Login treat as no branch.
    ''' </summary>
    Public ReadOnly Property BranchNo As Integer
        Get
            Dim bn As Integer = 0
            Try
                If Not Int32.TryParse(Extensions.Global.DmsUser.BranchNo, bn) Then
                    bn = 0
                End If
                Return bn
            Catch
                bn = 0
                Return bn
            End Try

        End Get
    End Property

    ''' <summary>
    ''' The MAILSERVER record is read once per instance and field 1 is returned. An empty field
    ''' gives an empty string.
    ''' </summary>
    Public Function SmtpServer() As String
        If Not _dms.RecordExists("MailServer") Then
            _dms.createrecord("MailServer", "PARAMETERS", "MAILSERVER", clsDmsData.ReadAction.readnew)
        End If
        Return _dms.get_data("MailServer", 1, 0, 0)

    End Function

    ''' <summary>
    ''' Forced skips the clock-out even when Clockout is True. The licence log-off, the record
    ''' clearing and the temp-log cleanup always happen.
    ''' </summary>
    Public Sub Logout(Optional Clockout As Boolean = False, Optional Forced As Boolean = False)
        AppendDiagnostics("DmsObjects.User.Logout() - begin...")
        If Not Forced Then
            If Clockout Then
                _dms.CreateRecordOnly("tmp")
                _dms.set_data("tmp", 1, 0, 0, StaffNo)
                _dms.set_data("tmp", 2, 0, 0, "0")
                _dms.CallProg("WIN.ATTENDANCE", _dms.get_record("tmp"))
            End If
        End If
        ' WIN.LOGOFF is called with the same IP address and host name pair that the licence check
        ' sent.
        _dms.CreateRecordOnly("Licence")
        _dms.set_data("Licence", 1, 0, 0, _dms.IpAddress)
        _dms.set_data("Licence", 2, 0, 0, Net.Dns.GetHostName)
        _dms.CallProg("WIN.LOGOFF", _dms.get_record("Licence"))
        AppendDiagnostics("DmsObjects.User.Logout() - Clearing record - FL80, USER*" & Environment.MachineName)
        ' Fields 1 to 4 of this machine's User record are blanked. Field 5, the skin, is kept for
        ' the next login.
        _dms.createrecord("User", "PARAMETERS", "USER*" & Environment.MachineName, 2)
        _dms.set_data("User", 1, 0, 0, "")
        _dms.set_data("User", 2, 0, 0, "")
        _dms.set_data("User", 3, 0, 0, "")
        _dms.set_data("User", 4, 0, 0, "")
        _dms.WriteRecord("User")
        AppendDiagnostics("DmsObjects.User.Logout() - LoggedIn=FALSE")
        ' The global user object is emptied in place rather than replaced, so code holding a
        ' reference to it sees the logged-out state.
        Extensions.Global.DmsUser.LoggedIn = False

        Extensions.Global.DmsUser.StaffNo = ""
        Extensions.Global.DmsUser.CompanyNo = ""
        Extensions.Global.DmsUser.BranchNo = ""
        Extensions.Global.DmsUser.GlobalSessionId = ""
        DeleteApplog()
        Try
            If PushServices.Push IsNot Nothing Then PushServices.Push.Stop()
        Catch
        End Try
        Try

            AppendDiagnostics("DmsObjects.User.Logout() - resetting DorleVo.Settings...")

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' An empty code means no licence is required. A record containing "All" grants every code.
    ''' Otherwise the code must be found in the licensed-products record.
    ''' </summary>
    Public Function HasLicence(LicenceCode As String) As Boolean
        If LicenceCode = "" Then Return True

        AppendDiagnostics("DmsObjects.User.hasLicence() - for " & LicenceCode)
        If _dms.Locate("LicencedProducts", "All", 0, 0) Then
            AppendDiagnostics(" -- System has Access to ALL licences, returning TRUE")
            Return True
        Else
            If _dms.Locate("LicencedProducts", LicenceCode, 0, 0) = 0 Then
                AppendDiagnostics(" -- Returning FALSE, No Licence Found for " & LicenceCode)
                Return False
            Else
                AppendDiagnostics(" -- Licence OK returning TRUE for " & LicenceCode)
                Return True
            End If
        End If
    End Function


    ''' <summary>
    ''' Appends one entry to the staff member's activity log for today. Errors are logged and not
    ''' rethrown.
    ''' </summary>
    Public Sub AddActivity(
        Activity As ActivityType,
        ContactType As String,
        ActivityRef As String,
        CustomerId As String)
        AppendDiagnostics("DmsObjects.User.AddActivity() - Begin...")
        Dim dms As clsDmsData = Nothing
        Try
            dms = New clsDmsData
            ' A separate clsDmsData is used, keyed by staff number and date, for example "12."
            ' followed by the date. This keeps the shared "User" and "tmp" records of this
            ' instance untouched.
            dms.createrecord("ActivityLog", "CUSTOMERS.INVOICES,STAFF.ACTIVITY", StaffNo & "." & DorleVo.clsDmsData.Date(), 2)
            ' The next position comes from the count of field 2. With 4 existing entries, the new
            ' one goes at position 5 in fields 1 to 5 and 7. Field 6 is left as is.
            Dim i As Integer = dms.Dcount("ActivityLog", 2, 0) + 1
            dms.set_data("ActivityLog", 1, i, 0, ActivityRef)
            dms.set_data("ActivityLog", 2, i, 0, Activity)
            dms.set_data("ActivityLog", 3, i, 0, clsDmsData.Date())
            dms.set_data("ActivityLog", 4, i, 0, clsDmsData.Time())
            dms.set_data("ActivityLog", 5, i, 0, CustomerId)
            dms.set_data("ActivityLog", 7, i, 0, ContactType)
            dms.WriteRecord("ActivityLog")
            ' The private connection is disposed on both the success and failure paths.
            dms.Dispose()
        Catch ex As Exception
            AppendDiagnostics("DmsObjects.User.AddActivity() - Error: " & ex.Message)
            If dms IsNot Nothing Then dms.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Asks the server through WIN.CHECK.LICENCE whether this machine may take a licence. On
    ''' success it stores the session id, server version and upgrade details and may run an upgrade.
    ''' On refusal it shows the server's message and exits the application.
    ''' </summary>
    Private Function LicenceAvailable() As Boolean
        AppendDiagnostics("DmsObjects.User.LicenceAvailable() - Begin...")
        Try
            If Not IsNothing(Extensions.Global.ClientVersion) Then
                clsDmsData.LogError("DmsObjects.User.LicenceAvailable() - Client Version from Registry = " & Extensions.Global.ClientVersion)
            Else : Extensions.Global.ClientVersion = ""
            End If
        Catch
            Extensions.Global.ClientVersion = ""
        End Try
        ' Request fields are the IP address in field 1, the host name in field 2 and the client
        ' version in field 4.
        _dms.createrecord("Licence", "PARAMETERS", "JUNK", 5)
        _dms.set_data("Licence", 1, 0, 0, _dms.IpAddress)
        _dms.set_data("Licence", 2, 0, 0, Net.Dns.GetHostName)
        _dms.set_data("Licence", 4, 0, 0, Extensions.Global.ClientVersion)
        AppendDiagnostics("DmsObjects.User.LicenceAvailable() calling WIN.CHECK.LICENCE...")
        ' The session id is cleared before the call so the licence check is not sent under a
        ' previous session.
        _dms.SessionId = ""
        _dms.Set_record("Licence", _dms.CallProg("WIN.CHECK.LICENCE", _dms.get_record("Licence")))
        ' Field 11 of the reply sets the server root folder whatever the outcome.
        Core.Common.Helpers.FolderHelper.SetServerRootFolder(_dms.get_data("Licence", 11, 0, 0))
        Dim Products() As String = _dms.get_record("Licence").StringVal.Split(clsDmsData.AM)

        ' Field 1 of the reply being "1" or "2" means the licence was granted, and field 8 then
        ' holds the session id.
        If _dms.get_data("Licence", 1, 0, 0) = "1" Or _dms.get_data("Licence", 1, 0, 0) = "2" Then
            UserObj.GlobalSessionId = _dms.get_data("Licence", 8, 0, 0)
            Try

                ' For server names containing the fixed domain suffix, an ini file is written.
                ' Errors there are ignored so they never block the licence.
                If NavigatorSessionManager.GetCurrentSession.Settings.DmsServerName.Contains(".vendor.example") Then
                    If NavigatorSessionManager.GetCurrentSession.Settings.IsSecure Then
                        ' Field 9 gives the number of web servers. "3" gives 3, while "", a
                        ' non-number or a value of 0 or less gives 2.
                        Dim integer2Str As String = _dms.get_data("Licence", 9, 0, 0)
                        Dim webServerCount As Integer = 0
                        If Int32.TryParse(integer2Str, webServerCount) Then
                            webServerCount = Convert.ToInt32(integer2Str)
                        End If

                        If webServerCount <= 0 Then webServerCount = 2
                        NavigatorSessionManager.GetCurrentSession.Settings.WebserverQty = webServerCount

                        ' On a secure connection the file holds three lines: the server name, "1"
                        ' and the web server count.
                        Dim is_master_server As String = "1"
                        Dim iniContent2 As String = $"{NavigatorSessionManager.GetCurrentSession.Settings.DmsServerName}{Environment.NewLine}{is_master_server}{Environment.NewLine}{webServerCount.ToString}"

                        Dim filePath2 As String = Navigator.Core.Common.Helpers.FolderHelper.IniFileLocation

                        Using writer2 As New System.IO.StreamWriter(filePath2)
                            writer2.Write(iniContent2)
                            writer2.Close()
                        End Using

                    Else

                        ' On an insecure connection the file is written only when field 10 is "1",
                        ' and then holds two lines: the server name and "1".
                        Dim is_master_server As String = _dms.get_data("Licence", 10, 0, 0)
                        If is_master_server = "1" Then
                            Dim iniContent2 As String = $"{NavigatorSessionManager.GetCurrentSession.Settings.DmsServerName}{Environment.NewLine}{is_master_server}"

                            Dim filePath2 As String = Navigator.Core.Common.Helpers.FolderHelper.IniFileLocation

                            Using writer2 As New System.IO.StreamWriter(filePath2)
                                writer2.Write(iniContent2)
                                writer2.Close()
                            End Using
                        End If

                    End If
                End If
            Catch
            End Try
            ' Later calls through _dms carry the new session id.
            _dms.SessionId = UserObj.GlobalSessionId

            ' Field 3 is the server version, which CheckForUpgrade compares. Fields 4 and 5 are
            ' the upgrade path and configuration used in the download URL, with "Release" used
            ' when the configuration is empty.
            sessionSettings.ServerVersion = _dms.get_data("Licence", 3, 0, 0)
            AppendDiagnostics("DmsObjects.User.LicenceAvailable() - ServerVersion=" & sessionSettings.ServerVersion)
            upgradePath = _dms.get_data("Licence", 4, 0, 0)
            configuration = _dms.get_data("Licence", 5, 0, 0)
            If String.IsNullOrEmpty(configuration) Then configuration = "Release"
            AppendDiagnostics("DmsObjects.User.LicenceAvailable() - checking for Upgrade...")
            ' No upgrade prompt is shown when the updater executable exists or when field 2 has no
            ' message.
            If IsSquirrelExists() OrElse _dms.get_data("Licence", 2, 0, 0) = "" Then
                Return True
            Else
                ' With an OK-only box the result is OK, so CheckForUpgrade runs and True is
                ' returned.
                Dim result = MessageBox.Show(_dms.get_data("Licence", 2, 0, 0), "Upgrade Verification", MessageBoxButtons.OK)
                If result = DialogResult.OK Then
                    CheckForUpgrade()
                    Return True
                Else
                    clsDmsData.DmsMsgbox("Must Upgrade Navigator to latest version - Please restart application and upgrade")
                    Application.Exit()
                    Return False
                End If
            End If
        Else
            ' On refusal, field 2 holds the server's message, which is shown with the IP address
            ' before the application exits.
            clsDmsData.DmsMsgbox(_dms.get_data("Licence", 2, 0, 0) & vbNewLine & "IP Address=" & _dms.IpAddress & vbNewLine, vbCritical, "DMS Navigator Licence Error")
            Application.Exit()
            Return False
        End If
    End Function

    ''' <summary>
    ''' Presence of Update.exe under the local app-data Navigator folder makes both LicenceAvailable
    ''' and CheckForUpgrade skip the MSI upgrade path.
    ''' </summary>
    Private Function IsSquirrelExists() As Boolean
        ' Retrieve the local application data folder path
        Dim localAppData As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)

        ' Construct the full path to the Update.exe file
        Dim updateExePath As String = IO.Path.Combine(localAppData, "Navigator", "Update.exe")

        ' Check if the Update.exe file exists
        Return IO.File.Exists(updateExePath)
    End Function

    ''' <summary>
    ''' Both are set by LicenceAvailable from fields 4 and 5 of the licence reply. They are used
    ''' only to build the download URL in UpgradeSuccesful.
    ''' </summary>
    Private upgradePath As String = String.Empty
    Private configuration As String = String.Empty

    ''' <summary>
    ''' Upgrades only when the server version is newer than the entry assembly's version. Equal
    ''' strings exit at once, and parse errors are logged and exit without upgrading.
    ''' </summary>
    Private Sub CheckForUpgrade()
        If IsSquirrelExists() Then
            AppendDiagnostics("DmsObjects.Login.CheckForUpgrade() - Exiting the Check because the new Squirrel update present.")
            Exit Sub
        End If
        Dim cVersion As String = String.Empty
        cVersion = System.Reflection.Assembly.GetEntryAssembly().GetName().Version.ToString
        If Not IsNothing(cVersion) Then
            AppendDiagnostics("DmsObjects.Login.CheckForUpgrade() - Client Version from Registry = " & cVersion)
        End If
        If cVersion = sessionSettings.ServerVersion Then
            AppendDiagnostics("DmsObjects.User.CheckForUpgrade() - Client Version " & cVersion & " - Server Version " &
                sessionSettings.ServerVersion)
            AppendDiagnostics("DmsObjects.User.CheckForUpgrade() - no futher action required!")
            Exit Sub
        End If
        Try
            AppendDiagnostics("DmsObjects.User.CheckForUpgrade() - Checking to see if a new DMS.MSI is available from Server...")
            ' Only the first three dot-separated parts are kept. The server version's parts go to
            ' stV, sV and cV, and the client's to csV, cvV and ccV. Extra parts are ignored, and
            ' missing ones stay empty and parse to 0.
            Dim i As Integer = 1
            Dim stV As String = String.Empty
            Dim cV As String = String.Empty
            Dim sV As String = String.Empty
            For Each j In sessionSettings.ServerVersion.Split(".")
                Try
                    Select Case i
                        Case 1
                            stV = j
                        Case 2
                            sV = j
                        Case 3
                            cV = j
                    End Select
                Catch

                End Try
                i += 1
            Next
            i = 1
            Dim ccV As String = String.Empty
            Dim csV As String = String.Empty
            Dim cvV As String = String.Empty
            For Each j In cVersion.Split(".")
                Try
                    Select Case i
                        Case 1
                            csV = j
                        Case 2
                            cvV = j
                        Case 3
                            ccV = j
                    End Select
                Catch

                End Try
                i += 1
            Next

            ' Long.TryParse leaves 0 where a part is not a number.
            Dim svMajor, svMinor, csMajor, csMinor As Long
            Long.TryParse(stV, svMajor)
            Long.TryParse(sV, svMinor)
            Long.TryParse(csV, csMajor)
            Long.TryParse(cvV, csMinor)
            Dim cvInt As Long = 0
            If Not Long.TryParse(cV, cvInt) Then
                cvInt = 0
            End If
            Dim ccvLong As Long = 0
            If Not Long.TryParse(ccV, ccvLong) Then
                ccvLong = 0
            End If
            ' Parts compare as numbers, not text, so server "5.10" beats client "5.9". A higher
            ' first part wins, or on a tie a higher second part.
            Dim isNewer As Boolean = svMajor > csMajor OrElse (svMajor = csMajor AndAlso svMinor > csMinor)
            If Not isNewer Then
                If svMajor = csMajor AndAlso svMinor = csMinor Then
                    isNewer = cvInt > ccvLong
                End If
            End If
            If Not isNewer Then
                Exit Sub
            End If
        Catch ex As Exception
            AppendDiagnostics("DmsObjects.User.CheckForUpgrade() - Error: " & ex.Message)
            Exit Sub
        End Try
        Try
            ' A failed download or launch exits the application, so an out-of-date client does not
            ' keep running.
            If Not UpgradeSuccesful() Then
                Application.Exit()
            End If
        Catch ex As Exception
            AppendDiagnostics("DmsObjects.User.CheckForUpgrade() - Error running frmLoadUpgrade: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Downloads dms.msi into app data and launches it through the shell. It then kills every other
    ''' process with this process's name and finally this one, so the installer can replace the
    ''' files.
    ''' </summary>
    Private Function UpgradeSuccesful() As Boolean
        Dim upgradeFilePath As String = Core.Common.Helpers.FolderHelper.CombinedPath(Core.Common.Helpers.FolderHelper.AppDataDirectory, "dms.msi")

        Try
            ' An old installer is deleted first so a failed download cannot launch a stale file.
            ' Deletion errors are ignored.
            If IO.File.Exists(upgradeFilePath) Then IO.File.Delete(upgradeFilePath)
        Catch
        End Try

        Try
            _dms.PleaseWait("Updating Navigator")

            Dim client As New Net.WebClient
            ' The URL is built from the configuration and upgrade path that the licence reply
            ' supplied.
            client.DownloadFile($"https://software.vendor.example/{configuration}/{upgradePath}/dms.msi", upgradeFilePath)
            Dim proc32 As New Process
            Dim proc As New Process
            Dim procInfo As New ProcessStartInfo()
            procInfo.FileName = upgradeFilePath
            procInfo.UseShellExecute = True
            Process.Start(procInfo)
            _dms.PleaseWaitClear()
            Dim current As Process = Process.GetCurrentProcess
            ' Killing the current process ends execution, so the True return is reached only if
            ' the kill does not stop it.
            Dim processes = Process.GetProcessesByName(current.ProcessName)
            For Each p In processes
                If p.Id <> current.Id Then p.Kill()
            Next
            current.Kill()
            Return True
        Catch ex As Exception
            ' Any exception from the wait screen, download or launch returns False, and
            ' CheckForUpgrade then exits the application.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the index in the uppercase alphabet plus 65. "A" gives 65 and "C" gives 67, while
    ''' anything else, including lowercase "a", gives 64 because IndexOf returns -1.
    ''' </summary>
    Private Function Ascii(ByVal character As String) As Integer
        Return "ABCDEFGHIJKLMNOPQRSTUVWXYZ".IndexOf(character) + 65
    End Function

    ''' <summary>
    ''' Determines if the User has the Given Privilege
    ''' </summary>
    ''' <param name="Code">Privilege Code</param>
    ''' <returns>True if Code is empty or found in the Privilege Record, otherwise False</returns>
    Public Function HasPrivilege(Code As String) As Boolean
        ' Searches privilege field 2, which login filled with the profile codes plus staff field
        ' 54. Any exception from Locate returns False.
        If Code = "" Then Return True
        Try
            If _dms.Locate("Privilege", Code, 2, 0) Then
                AppendDiagnostics(" -- hasPrivilige for " & Code & " code found, returning TRUE")
                Return True
            End If
            AppendDiagnostics(" -- hasPrivilige for " & Code & ", code not found, returning FALSE")
            Return False
        Catch ex As Exception
            AppendDiagnostics(" -- hasPrivilige Error: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds the push URL with the server name, PC name, staff number and signed key, each
    ''' escaped. The staff number comes from UserObj, so this must run after the dialog has filled
    ''' it in.
    ''' </summary>
    Private Function BuildWebSocketUrl() As String
        Dim webSocketBaseUrl As String = "wss://webservices1.vendor.example/websockets/ws"
        ' Define parameters
        Dim serverName As String = _dms.ServerName
        Dim pcName As String = Environment.MachineName
        Dim userId As String = UserObj.StaffNo

        ' Compute the secure key using HMACSHA256
        Dim key As String = ComputeKey(serverName, pcName)

        ' Build the query string, ensuring proper URL encoding
        Dim queryString As String = $"serverName={Uri.EscapeDataString(serverName)}" &
                                    $"&pcName={Uri.EscapeDataString(pcName)}" &
                                    $"&userId={Uri.EscapeDataString(userId)}" &
                                    $"&key={Uri.EscapeDataString(key)}"

        ' Compose the full URL
        Dim fullUrl As String = $"{webSocketBaseUrl}?{queryString}"

        Return fullUrl
    End Function

    ''' <summary>
    ''' Signs the server and PC names with HMAC-SHA256 using a key fixed in the code, then encodes
    ''' the hash as Base64Url.
    ''' </summary>
    Private Function ComputeKey(serverName As String, pcName As String) As String
        Dim secretKey As String = "<websocket-hmac-secret>"
        ' Lowercasing makes the key independent of name casing, so "SRV1.PC-07" and "srv1.pc-07"
        ' give the same key.
        Dim dataString As String = $"{serverName}.{pcName}".ToLowerInvariant() ' Ensure lowercase if necessary

        Dim keyBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(secretKey)
        Dim dataBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(dataString)

        Using hmac As New HMACSHA256(keyBytes)
            Dim hash As Byte() = hmac.ComputeHash(dataBytes)
            ' Convert to Base64Url (remove padding and replace '+' and '/')
            Return Base64UrlEncode(hash)
        End Using
    End Function

    ''' <summary>
    ''' A 32-byte hash gives 44 Base64 characters ending in one "=", so the result is 43 characters.
    ''' </summary>
    Private Function Base64UrlEncode(bytes As Byte()) As String
        ' Convert bytes to Base64 string, then remove padding and replace URL-unsafe characters
        Dim base64 As String = Convert.ToBase64String(bytes)
        ' Convert Base64 to Base64Url encoding by removing '=' padding and replacing '+' and '/' with '-' and '_'
        Return base64.TrimEnd("="c).Replace("+"c, "-"c).Replace("/"c, "_"c)
    End Function

    ''' <summary>
    ''' Sends the code, staff number and description to WIN.SERVICES.LOG and awaits the server call.
    ''' The record is built in this instance's "log" slot.
    ''' </summary>
    Public Async Function ServicesLog(Code As String, Description As String) As Threading.Tasks.Task
        _dms.CreateRecordOnly("log")
        _dms.set_data("log", 1, 0, 0, Code)
        _dms.set_data("log", 2, 0, 0, StaffNo)
        _dms.set_data("log", 3, 0, 0, Description)
        Await _dms.CallProgAsync("WIN.SERVICES.LOG", _dms.get_record("log"))
    End Function

End Class
