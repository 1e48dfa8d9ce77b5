''' <summary>
''' A form for warranty utilities that connects report grids and user-record editing to server
''' programs, each invoked by name through dms.CallProg or a report's PopulateCallAsync. The form's
''' methods share state through named dms records ("Request", "Response", "GweParams", "UserRec",
''' "tmp", "ReconcileRec") and the userLoaded flag. The constructor fetches parameters into
''' GweParams, and UpdateButton later sends that same record back with the verb SET, so the fetch
''' must come first. A user lookup fills UserRec, sets userLoaded and enables the Save, Delete and
''' Clear buttons. Saving, clearing or a successful add or delete empties the record and disables
''' those buttons again.
''' </summary>
Public Class frmFordGWEUtilities

    ''' <summary>
    ''' The parameter fetch runs after InitializeComponent because it ends with RefreshControls, so
    ''' the form's controls must already exist.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        GetGWEParameters()
    End Sub

    Private Sub DmsReport3_RowSelected(ByVal RowNo As Integer) Handles DmsReport3.RowSelected
        Try
            Dim func As DmsObjects.Functions = New DmsObjects.Functions
            ' The document key is the first two cells of the clicked row joined by a backslash, so
            ' cells "A" and "7" give "A\7".
            Dim keys = Me.DmsReport3(RowNo, 0) & "\" & Me.DmsReport3(RowNo, 1)
            func.GetDocument("FORDGWEDOC", keys, True, dmsuser.BranchNo, False, 5, 1, True)
        Catch ex As Exception
            WriteDiagnostics("frmFordGWEUtilities_DmsReport3_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport4_RowSelected(ByVal RowNo As Integer) Handles DmsReport4.RowSelected

    End Sub

    Private Sub btnExport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Try
            ' The tab index is compared as text. Tab 1 exports DmsReport1 (reconciliation) and tab
            ' 0 exports DmsReport2 (warranty list), so the grid numbers do not follow the tab
            ' order. Any other tab exports nothing.
            Select Case CStr(TabControl1.SelectedTabPageIndex)
                Case "1"
                    DmsReport1.ExportCsv()
                Case "0"
                    DmsReport2.ExportCsv()
            End Select
        Catch ex As Exception
            WriteDiagnostics("frmFordInvoiceReport_btnExport_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnRequestRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRequestRegister.Click
        Try
            ' "Response" is created fresh before each call. In its reply, field 1 is a status
            ' where 0 means failure, and field 2 then holds the message shown to the user.
            dms.CreateRecordOnly("Response")
            dms.set_record("Response", dms.CallProg("WIN.FORD.WARRANTY.REGISTER.REQUEST", dms.get_record("RegisterRequest")))
            If dms.get_data("Response", 1, 0, 0) = 0 Then
                DorleVo.clsDmsData.DmsMsgbox(dms.get_data("Response", 2, 0, 0), MsgBoxStyle.Exclamation, "Unable to add register request")
            Else
                DorleVo.clsDmsData.DmsMsgbox("Register added", MsgBoxStyle.Information, "Register request")
            End If

        Catch ex As Exception
            WriteDiagnostics("frmFordGWEUtilities_btnRequestRegister_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport2_Load(ByVal sender As Object, ByVal e As EventArgs) Handles DmsReport2.Load
        ' The warranty list fills when its grid loads, not in the constructor.
        Call LoadWarrantyReport()
    End Sub

    Private Sub LoadWarrantyReport()
        Try
            ' The list programs receive a one-field request built in the shared "tmp" record,
            ' which is recreated on each call.
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, "")
            Me.DmsReport2.PopulateCallAsync("WIN.FORD.WARRANTY.LIST", dms.get_record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmFordGWEUtilities_LoadWarrantyReport - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport3_Load(ByVal sender As Object, ByVal e As EventArgs) Handles DmsReport3.Load
        Try
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, "")
            Me.DmsReport3.PopulateCallAsync("WIN.FORD.INBOX.LIST", dms.get_record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmFordGWEUtilities_DmsReport3_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub UpdateButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateButton.Click
        Call SetGWEParameters()
    End Sub
    ''' <summary>
    ''' The reply to GET replaces GweParams and is kept. SetGWEParameters later overwrites only
    ''' field 1 with SET, so every other field goes back as it then stands.
    ''' </summary>
    Private Sub GetGWEParameters()
        Try
            dms.CreateRecordOnly("Request")
            dms.CreateRecordOnly("GweParams")
            dms.set_data("Request", 1, 0, 0, "GET")
            dms.set_record("GweParams", dms.CallProg("WIN.FORD.OWS.PARAMETERS", dms.get_record("Request")))
            Dim PartsMarkupWarrTextBox = dms.get_data("GweParams", 14, 1, 0)
            Dim PartsMarkup13Box = dms.get_data("GweParams", 14, 2, 0)


            dms.NoEvents = False
            dms.RefreshControls()
            dms.NoEvents = True
        Catch ex As Exception
            WriteDiagnostics("frmFordGWEUtilities_GetGWEParameters - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub SetGWEParameters()
        Try
            dms.CreateRecordOnly("Response")
            ' This reuses the GweParams record left by GetGWEParameters and swaps the verb in
            ' field 1 from GET to SET before sending it.
            dms.set_data("GweParams", 1, 0, 0, "SET")
            dms.set_record("Response", dms.CallProg("WIN.FORD.OWS.PARAMETERS", dms.get_record("GweParams")))
            If dms.get_data("Response", 1, 0, 0) = 0 Then
                DorleVo.clsDmsData.DmsMsgbox(dms.get_data("Response", 2, 0, 0), MsgBoxStyle.Exclamation, "Error message")
            Else
                DorleVo.clsDmsData.DmsMsgbox("Markup % updated", MsgBoxStyle.Information, "Message")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmFordGWEUtilities_SetGWEParameters - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike SendUser, Save clears the entry and resets the lookup whether or not the server
    ''' reports success; a failure only adds a message box.
    ''' </summary>
    Private Sub SaveUserButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveUserButton.Click
        Try
            If userLoaded Then
                dms.CreateRecordOnly("Response")
                dms.set_data("UserRec", 6, 0, 0, "SET")
                dms.set_record("Response", dms.CallProg("WIN.FORD.GWE.SET.USER", dms.get_record("UserRec")))
                If dms.get_data("Response", 1, 0, 0) = 0 Then
                    DorleVo.clsDmsData.DmsMsgbox(dms.get_data("Response", 2, 0, 0), MsgBoxStyle.Exclamation, "Error message")
                End If
                dms.resetrecord("UserRec")
                userLoaded = False
                DisableButtons()
                UserLookup.LookupAmc = 2
                dms.RefreshControls()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmFordGWEUtilities_SaveUserButton_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub AddUserButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddUserButton.Click
        Try
            ' An add needs field 5 of UserRec to be non-empty; otherwise nothing is sent to the
            ' server.
            If dms.get_data("UserRec", 5, 0, 0) <> "" Then
                ' A failed add leaves the typed values in place for correction.
                SendUser("ADD")
            Else
                DorleVo.clsDmsData.DmsMsgbox("You must enter a user code", MsgBoxStyle.Exclamation, "Missing information")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmFordGWEUtilities_AddUserButton_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DeleteUserButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteUserButton.Click
        Try
            ' A delete is sent only for a user loaded through the lookup, because that is the only
            ' place userLoaded becomes True.
            If userLoaded Then
                ' A failed delete leaves the user loaded.
                SendUser("DEL")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmFordGWEUtilities_DeleteUserButton_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends UserRec with this action verb. A failure shows the returned message and keeps the
    ''' entry; only a success clears it.
    ''' </summary>
    Private Sub SendUser(action As String)
        dms.CreateRecordOnly("Response")
        ' Field 6 holds the action verb for WIN.FORD.GWE.SET.USER. This method sends ADD or DEL,
        ' Save sends SET, and the lookup sends GET.
        dms.set_data("UserRec", 6, 0, 0, action)
        dms.set_record("Response", dms.CallProg("WIN.FORD.GWE.SET.USER", dms.get_record("UserRec")))
        If dms.get_data("Response", 1, 0, 0) = 0 Then
            DorleVo.clsDmsData.DmsMsgbox(dms.get_data("Response", 2, 0, 0), MsgBoxStyle.Exclamation, "Error message")
        Else
            dms.resetrecord("UserRec")
            userLoaded = False
            DisableButtons()
            UserLookup.LookupAmc = 2
            dms.RefreshControls()
        End If
    End Sub

    Private Sub ClearUserButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ClearUserButton.Click
        Try
            ' Clear empties the entry and disables the buttons without calling the server and
            ' without changing UserLookup.LookupAmc.
            dms.resetrecord("UserRec")
            userLoaded = False
            DisableButtons()
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmFordGWEUtilities_ClearUserButton_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub UserLookup_DmsChanged() Handles UserLookup.DmsChanged
        Try
            dms.CreateRecordOnly("Request")
            ' The user key in field 1 must be copied into Request before resetrecord wipes UserRec
            ' two lines below; swapping those steps would send an empty key.
            dms.set_data("Request", 1, 0, 0, dms.get_data("UserRec", 1, 0, 0))
            dms.set_data("Request", 6, 0, 0, "GET")
            dms.resetrecord("UserRec")
            ' UserRec is replaced by the full record the server returns. No status check is made
            ' here, so the buttons are enabled after any reply that does not throw.
            dms.set_record("UserRec", dms.CallProg("WIN.FORD.GWE.SET.USER", dms.get_record("Request")))
            userLoaded = True
            EnableButtons()
        Catch ex As Exception
            WriteDiagnostics("frmFordGWEUtilities_UserLookup_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The three buttons that act on a loaded user; every path that sets userLoaded to False also
    ''' calls this.
    ''' </summary>
    Private Sub DisableButtons()
        SaveUserButton.Enabled = False
        DeleteUserButton.Enabled = False
        ClearUserButton.Enabled = False
    End Sub

    Private Sub EnableButtons()
        SaveUserButton.Enabled = True
        DeleteUserButton.Enabled = True
        ClearUserButton.Enabled = True
    End Sub

    Private Sub LoadReconciliationReport()

        Try
            ' ReconcileRec is sent exactly as it stands. This report fills only when DmsButton2 is
            ' clicked, not when its grid loads.
            Me.DmsReport1.PopulateCallAsync("WIN.FORD.WARRANTY.RECONCILIATION.REPORT", dms.get_record("ReconcileRec"), False)
        Catch ex As Exception
            WriteDiagnostics("frmFordGWEUtilities_LoadReconciliationReport - Error: " & ex.Message, Nothing)
        End Try
        ' This runs after the Try block, so row 1 is tinted even when the populate call throws.
        Me.DmsReport1.SetRowBackColour(1, Drawing.Color.Aquamarine)

    End Sub

    Private Sub DmsButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsButton2.Click
        Call LoadReconciliationReport()
    End Sub
End Class
