' Sets up an aftersales contact screen. It creates named data records on the dms object, asks the
' server program WIN.MIMETO.GET.BASE.PARAMS for base parameters keyed by branch and company, and
' builds an ActionList from the reply. The contact-method list view is then reordered and filtered
' to match that list. InitialiseDataRecords must run before CreateActionList, because
' CreateActionList writes into the "MimetoPars" record without creating it. Most failures are
' either written to diagnostics or silently swallowed, so callers rely on the Boolean results
' rather than on exceptions.
Imports DorleVo.clsDmsData
Imports System.Net.Mail
Imports System.Threading
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports TalvoTia
Imports DevExpress.XtraGrid.Columns
Imports Navigator.Plugins.Finance
Imports Plugins.Master

Partial Public Class frmAftersalesContactMangagement
    Inherits TalvoTia.frmDmsBase

    Private WithEvents _mimetoClass As AftersalesContactManagement
    Private WithEvents _jmail As JangoMail
    Private WithEvents _dmsDocMailClass As EvlaTo.Mailing

    Private _emailChecked As Boolean = False
    Private _smsChecked As Boolean = False
    Private _ctmChecked As Boolean = False
    Private _manPrintChecked As Boolean = False
    Private _smsInProcess As Boolean = False
    Private _currentMethod As String = String.Empty
    ''' <summary>
    ''' Six slots, indexes 0 to 5, each starting as an empty string.
    ''' </summary>
    Private _notes() As String = {"", "", "", "", "", ""}
    Private _currentRowSelected As Integer = 0
    Private _isTabClick As Boolean = False
    Private _lvwChange As Boolean = False
    Private _formLoading As Boolean = True
    Private _roWarn As Boolean = False
    Private _ovRowNo As Integer = 0

    ''' <summary>
    ''' Reorders the contact-method items to follow the action list and drops any item that has no
    ''' matching active action.
    ''' </summary>
    Private Sub RebuildContactMethodButtons()
        Try
            ' The items are held here before Clear so the same objects, with their text and tags,
            ' can be re-added in the new order.
            Dim existing As New ArrayList
            For Each itm As ListViewItem In Me.lvwContactMethods.Items
                existing.Add(itm)
            Next

            Me.lvwContactMethods.Items.Clear()
            Me.lvwContactMethods.BeginUpdate()
            ' The action list is indexed from 1 to Count, not from 0.
            For cnt As Integer = 1 To Me._actionList.Count
                Try
                    ' Messages are collected across the inner loop so that each action raises at
                    ' most one message box.
                    Dim Err As String = String.Empty
                    For x As Integer = 0 To existing.Count - 1
                        Try
                            Dim check As ListViewItem = existing.Item(x)
                            Dim act As Action = Me._actionList.Action(cnt)
                            ' The first item whose Tag equals an active action's Code is added,
                            ' and then the search stops. For example, items tagged B and A with
                            ' actions A and B come back in the order A then B. If A is inactive,
                            ' only B remains.
                            If act.Code.Equals(check.Tag) And act.Active Then
                                lvwContactMethods.Items.Add(check)
                                check = Nothing
                                act = Nothing
                                Exit For
                            End If
                            check = Nothing
                            act = Nothing
                        Catch ex As Exception
                            If Err <> "" Then Err += ", "
                            Err += "Error loading contact method header: " + ex.Message
                        Finally
                        End Try
                    Next

                    If Err <> "" Then
                        Err = Err + "." + Environment.NewLine + Environment.NewLine
                        Err += "Please contact Navigator Support for assistance."
                        DmsMsgbox(Err, MsgBoxStyle.Exclamation, "MIMETO Foundation Error")
                    End If

                Catch exErr As Exception
                Finally
                End Try
            Next

            Me.lvwContactMethods.EndUpdate()
            existing.Clear()
            existing = Nothing
        Catch ex As Exception
            Me.WriteDiagnostics(" MIMETO: Error in OrderControls - " + ex.Message)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Only direct children of Panel1 are recoloured; labels nested inside other containers are not
    ''' reached. An exception on one control does not stop the loop.
    ''' </summary>
    Private Sub Recolour()
        For Each ctl As Control In Me.Panel1.Controls
            If ctl.Name.StartsWith("lbl") Then
                Try
                    ctl.BackColor = Color.WhiteSmoke
                Catch exINR As Exception
                Finally
                End Try
            End If
        Next
    End Sub

    ''' <summary>
    ''' Any exception here is swallowed without a diagnostic, so later code can find some records
    ''' missing.
    ''' </summary>
    Private Sub InitialiseDataRecords()
        Try

            With Me.dms
                ' Create Data Records to be used in narrative MIMETO Job
                .CreateRecordOnly("MimetoPars")
                .CreateRecordOnly("MimetoData")
                .CreateRecordOnly("itemData")
                .CreateRecordOnly("smsbody")
                .CreateRecordOnly("agency")
                .CreateRecordOnly("stmpars")
                .CreateRecordOnly("MimetoUpdate")
                .CreateRecordOnly("updateResult")
                .CreateRecordOnly("reportargs")
                .CreateRecordOnly("detrep")

                ' Report fields 1 and 2 hold the first and last day of the current month, as short
                ' date strings.
                .dataDate("reportargs", 1) = FirstOfMonth().ToShortDateString()
                .dataDate("reportargs", 2) = LastOfMonth().ToShortDateString()

                ' The detailed report starts with the same date range as the summary arguments.
                .dataDate("detrep", 1) = .dataDate("reportargs", 1)
                .dataDate("detrep", 2) = .dataDate("reportargs", 2)
            End With

            ' Sixteen field names, indexes 0 to 15.
            _smsFields = New String() {"Customer Name", "Vehicle Reg", "Vehicle Make / Model", _
                                            "Reminder Type", "Staff Name", "Staff Email", "Online URL", _
                                            "Br Name", "Br Tel", "Title", "Forename", _
                                            "Surname", "LatInvoiceDate", "Make", _
                                            "Model", "Derivative"}


        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Errors from setting Text are ignored, so ClearLabels always reaches every label.
    ''' </summary>
    Private Sub ClearMyText(ByVal Ctl As Control)
        Try
            Ctl.Text = ""
        Catch ex As Exception
        Finally
        End Try
    End Sub

    Private Sub ClearLabels()
        Me.ClearMyText(Me.lblMethod)
        Me.ClearMyText(Me.lblCxMimetoStart)
        Me.ClearMyText(Me.lblCxNextDate)
        Me.ClearMyText(Me.lblCxApptDate)
        Me.ClearMyText(Me.lblCxBookDate)
        Me.ClearMyText(Me.lblCxBookRef)
        Me.ClearMyText(Me.lblCxJobSts)
        Me.ClearMyText(Me.lblCxNextMeth)
        Me.ClearMyText(Me.lblCxNextMethValue)
        Me.ClearMyText(Me.lblSelected)
    End Sub

    ''' <summary>
    ''' Returns True only when CreateActionList loaded at least one action. An exception also yields
    ''' False.
    ''' </summary>
    Private Function LoadMimetoParameters() As Boolean
        ' Load Customer Followup System parameters via Action Class
        Dim loadOK As Boolean = False
        Try
            If (Me.CreateActionList()) Then
                loadOK = True
            Else
                Me.WriteDiagnostics(" MIMETO: Parameter Failure!")
                Me._util = Nothing
            End If
        Catch ex As Exception
            Me.WriteDiagnostics(" MIMETO: Error in LoadMimetoParameters(): " + ex.Message)
        Finally
        End Try
        Return loadOK
    End Function

    Private Function CreateActionList() As Boolean
        ' Create Action List based on parameters retrieved, based on Branch No.
        Dim ok As Boolean = False
        Try
            Dim dms As DorleVo.clsDmsData = Me.dms
            ' The parameter record carries branch number in field 1 and company number in field 2
            ' for WIN.MIMETO.GET.BASE.PARAMS.
            dms.data("MimetoPars", 1) = CStr(dmsuser.BranchNo)
            dms.data("MimetoPars", 2) = dmsuser.CompanyNo

            ' The reply record is re-created so that the server's result lands in a fresh record.
            dms.CreateRecordOnly("stmpars")

            ' The reply's whole string value is handed to the ActionList constructor for parsing.
            dms.record("stmpars") = dms.CallProg("WIN.MIMETO.GET.BASE.PARAMS", dms.record("MimetoPars"))
            Dim result As String = dms.record("stmpars").StringVal

            Me._actionList = New ActionList(result)
            ' An empty action list shows a message and closes the form. Execution still continues
            ' to the helper creation below and then returns False.
            If Me._actionList.Count > 0 Then
                ok = True
                ' The SMS field list and the user are only copied onto the form and the list when
                ' actions exist.
                Me._smsFieldList = Me._actionList.SmsFieldList
                Me._actionList.DmsUser = Me.dmsuser
            Else
                DmsMsgbox("Unable to retrieve the settings for MIMETO, please contact Navigator Helpdesk for assistance", MsgBoxStyle.Exclamation, "Missing MIMETO Configuration")
                Me.WriteDiagnostics(" MIMETO: Unable to load base parameters, see WIN.MIMETO.GET.BASE.PARAMS")
                Me.Close()
            End If

            ' This helper is created whether or not any actions loaded. LoadMimetoParameters clears
            ' it again when this function returns False.
            Me._util = New MimetoUtils(CStr(Me.dmsuser.BranchNo))
        Catch ex As Exception
            Me.WriteDiagnostics(" MIMETO: Error in GetDbParameters: " + ex.Message)
        Finally
        End Try
        Return ok
    End Function

    Private Sub InitCustomerHistoryTable()
        Try
            With Me.tblCxHist
                .ClearTable()
                .ColHeaderDesc(1) = "Date"
                .ColJustification(1) = HorizontalAlignment.Center
                .ColHeaderDesc(2) = "Action"
            End With
        Catch ex As Exception
            Me.WriteDiagnostics("Error clearing Customer History Table: " + ex.Message)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' LoadOverallInfo runs on a new foreground thread, concurrently with the UI thread. The list
    ''' keeps a reference to the thread once it has started.
    ''' </summary>
    Private Sub InitHelperThreads()
        ' Initialise helper threads 
        Me._helperThreads = New ArrayList
        Try
            Me._helperThreads.Add(New Thread(AddressOf LoadOverallInfo))
            Me._helperThreads.Item(Me._helperThreads.Count - 1).Start()
        Catch ex As Exception
            Me.WriteDiagnostics("Error starting helper threads: " + ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Two tabs are matched by caption, case-insensitively through ToUpper, and then removed.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        Dim rmc As New ArrayList
        ' remove tabs to speed-up form load.
        For Each ctl As DevExpress.XtraTab.XtraTabPage In Me.tabCtlMain.TabPages
            If ctl.Text.ToUpper.Equals("SESSION LOG") Then rmc.Add(ctl)
            If ctl.Text.ToUpper.Equals("DETAILED VIEW") Then rmc.Add(ctl)
        Next
        ' Removal happens in a second loop because removing pages while enumerating TabPages would
        ' change the collection during the For Each.
        For Each ctl As DevExpress.XtraTab.XtraTabPage In rmc
            Me.tabCtlMain.TabPages.Remove(ctl)
        Next
        rmc.Clear()
        rmc = Nothing
    End Sub

    ''' <summary>
    ''' Only the designer's components container is disposed here, before the base form's own
    ''' disposal.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
