''' <summary>
''' Dialog for creating, editing and deleting SMS message templates through the dms record store and
''' the WIN.EMAIL.TEMPLATE.MANAGE program. Clicking a template row records its key and name.
''' Selecting the row then reads the template into the SMS record, copies its message and link into
''' Data, and marks the next save as an update. The body is edited in TbDescription, where field
''' codes from TblAvailableFields and one /LINK/ marker are inserted at a remembered caret position.
''' Saving builds an SMSSEND record from the text boxes, Data and SMS attribute 7, sends it, then
''' clears the form and refreshes the list; OK closes the dialog only after a successful save.
''' </summary>
Public Class frmSmsMessageNew
    ''' <summary>
    ''' Template key from column 2 of the clicked row, used as the target of update and delete and
    ''' reset to empty after either.
    ''' </summary>
    Private ID As String = ""
    ''' <summary>
    ''' Key of the last selected template, or the key returned by the last save.
    ''' </summary>
    Public smsID As String = ""
    Private smsName As String = ""
    ''' <summary>
    ''' Set to 1 once a template is selected, so saving sends action 4 with ID; while it is 0,
    ''' saving sends action 5 with no ID.
    ''' </summary>
    Dim newOrNot As Integer = 0
    Dim Link As String = ""
    ''' <summary>
    ''' Caret position in TbDescription, captured when the box loses focus because clicking the
    ''' fields table moves focus away; starts at 0.
    ''' </summary>
    Dim insertPos As Integer
    ''' <summary>
    ''' Link passed to and returned from frmCreateLink; emptied when the link is removed or the
    ''' selected template has no message.
    ''' </summary>
    Public lnk As String = ""
    Dim txt As String = ""

    ''' <summary>
    ''' Reads and writes attribute 7 of the SMS record, which saveTemplate sends as SMSSEND
    ''' attribute 8.
    ''' </summary>
    Public Property smstext() As Object
        Set(ByVal value As Object)
            dms.set_data("SMS", 7, 0, 0, CStr(value))
        End Set
        Get
            Return dms.data("SMS", 7, 0, 0)
        End Get
    End Property
    ''' <summary>
    ''' Exposes the Data record holding the message and link, and after a save the returned key in
    ''' attribute 1.
    ''' </summary>
    Public ReadOnly Property Data() As PrideRel.DynamicArray
        Get
            Return dms.Record("Data")
        End Get
    End Property
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try

            ' Close with nothing selected
            ' -------------------------------------------------------
            Me.DialogResult = Windows.Forms.DialogResult.Cancel

            ' Exit here
            ' -------------------------------------------------------
            Me.Close()
        Catch ex As Exception

            ' Handle Exceptions
            ' -------------------------------------------------------
            WriteDiagnostics("JalriTo.frmSmsMessage.btnCancel_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub
    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        Try

            ' A failed check returns False, so the dialog stays open with DialogResult unset.
            If saveTemplate() = False Then
                Exit Sub
            End If

            Me.DialogResult = Windows.Forms.DialogResult.OK

            ' Exit here
            ' -------------------------------------------------------
            Me.Close()

        Catch ex As Exception

            ' Handle Exceptions
            ' -------------------------------------------------------
            WriteDiagnostics("JalriTo.frmSmsMessage.btnOk_Click - Error: " & ex.Message, Nothing)

        End Try
    End Sub
    Private Sub PopulateTemplates()
        ' -------------------------------------------------------------------------------------
        ' Listcall to populate Templates
        ' -------------------------------------------------------------------------------------
        dms.CreateRecordOnly("tmpRecord")

        ' Add the Codes
        ' -----------------------------------------------------------------------------
        dms.set_data("tmpRecord", 1, 0, 0, "3")
        ' Loads asynchronously with code 3, so the list may still be filling when the form first
        ' shows; called again after every save and delete to refresh it.
        TamplatesList.PopulateCallAsync("WIN.EMAIL.TEMPLATE.MANAGE", dms.Record("tmpRecord"), False)

    End Sub
    Private Sub PopulateFields()
        ' -------------------------------------------------------------------------------------
        ' Listcall to populate the available fields
        ' -------------------------------------------------------------------------------------
        dms.CreateRecordOnly("tmpparams")

        ' Add the Codes
        ' -----------------------------------------------------------------------------
        dms.set_data("tmpparams", 1, 0, 0, "1a")
        TblAvailableFields.PopulateCall("WIN.GET.EMAIL.FIELDS", dms.Record("tmpparams"))

    End Sub
    Private Sub frmSmsMessageNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Data is created empty before the lists load, so the link form, saves and the Data
        ' property always find the record.
        dms.CreateRecordOnly("Data")

        ' Add the fields
        ' -----------------------------------------------------------------------------
        PopulateFields()
        PopulateTemplates()
    End Sub
    Private Sub TbDescription_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbDescription.Leave
        insertPos = TbDescription.SelectionStart
    End Sub
    Private Sub TblAvailableFields_RowSelected(ByVal RowNo As Integer) Handles TblAvailableFields.RowSelected
        Dim txt As String = ""
        ' Column 1 of the chosen row holds the text inserted into the message.
        txt = TblAvailableFields.data(RowNo, 1, 1)
        ' The stored position can pass the end if the text was shortened after focus left, e.g.
        ' insertPos 20 with 12 characters becomes 12.
        If insertPos > TbDescription.Text.Length Then
            insertPos = TbDescription.Text.Length
        End If
        TbDescription.Text = TbDescription.Text.Insert(insertPos, txt)
        ' Moving past the inserted text makes a second field follow the first: inserting 6
        ' characters at 12 leaves insertPos at 18.
        insertPos = insertPos + txt.Length
    End Sub
    Private Sub btnNewTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewTemplate.Click
        ' Clearing newOrNot makes the next save create a template instead of updating the selected
        ' one.
        If clsDmsData.DmsMsgbox("This will create a brand new template and clear your current selection, OK?", MsgBoxStyle.YesNo, Nothing) = MsgBoxResult.Yes Then
            TbDescription.Text = ""
            TamplateName.Text = ""
            TamplateDesc.Text = ""
            newOrNot = 0
        End If
    End Sub
    Private Sub TamplatesList_RowClicked(ByVal rowno As Integer) Handles TamplatesList.RowClicked
        ' Only records the row; the template itself is read when the row is selected.
        ID = TamplatesList.Item(rowno, 2)
        smsName = TamplatesList.Item(rowno, 0)
    End Sub
    Private Sub TamplatesList_RowSelected(ByVal RowNo As Integer) Handles TamplatesList.RowSelected

        ' A selection with no preceding click leaves ID empty and does nothing.
        If ID <> "" Then
            smsID = ID

            ' Reads the template into the SMS record, replacing its earlier content, attribute 7
            ' included.
            dms.createrecord("SMS", "EMAIL.TEMPLATES", ID, DorleVo.clsDmsData.ReadAction.Read)

            ' Message and link are copied into Data only when SMS attribute 5 is non-empty;
            ' otherwise Data is emptied, so no earlier link is saved with this template.
            If dms.data("SMS", 5, 0, 0) <> "" Then
                dms.set_data("Data", 4, 0, 0, dms.data("SMS", 4, 0, 0))
                dms.set_data("Data", 5, 0, 0, dms.data("SMS", 5, 0, 0))
                ' The first value of SMS attribute 4 becomes the current link handed to the link
                ' form.
                lnk = dms.data("SMS", 4, 1, 1)
            Else
                dms.CreateRecordOnly("Data")
                lnk = ""
            End If
            newOrNot = 1
        End If

    End Sub
    Private Sub BtnSaveTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveTemplate.Click
        saveTemplate()

    End Sub
    Private Function saveTemplate() As Boolean
        ' Both checks run before any record is built, so nothing is sent when the name or the body
        ' is blank.
        If TamplateName.Text.Trim = "" Then
            clsDmsData.DmsMsgbox("Please enter a name for this tamplate", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Tamplate")
            Return False
        End If

        If TbDescription.Text.Trim = "" Then
            clsDmsData.DmsMsgbox("Please enter a body of message.", MsgBoxStyle.Exclamation Or MsgBoxStyle.OkOnly, "Tamplate")
            Return False
        End If

        dms.CreateRecordOnly("SMSSEND")
        ' Attribute 1 value 1 holds the action code: 4 updates the template whose key is in value
        ' 2, and 5 creates a new one.
        If newOrNot = "1" Then
            'use update action
            dms.set_data("SMSSEND", 1, 1, 0, "4")
            dms.set_data("SMSSEND", 1, 2, 0, ID)
        Else
            dms.set_data("SMSSEND", 1, 1, 0, "5")
        End If

        dms.set_data("SMSSEND", 2, 0, 0, TamplateName.Text)
        dms.set_data("SMSSEND", 3, 0, 0, TamplateDesc.Text)
        ' Staff number and date go in values 3 and 4 of attribute 4; delete uses values 5 and 6.
        dms.set_data("SMSSEND", 4, 3, 0, dmsuser.StaffNo)
        dms.set_data("SMSSEND", 4, 4, 0, clsDmsData.Date())
        'dms message
        dms.set_data("SMSSEND", 5, 0, 0, dms.data("Data", 4, 0, 0))
        'dms link
        dms.set_data("SMSSEND", 6, 0, 0, dms.data("Data", 5, 0, 0))
        'message field
        dms.set_data("SMSSEND", 8, 0, 0, dms.data("SMS", 7, 0, 0))

        dms.CreateRecordOnly("tmpa")
        ' The program reply replaces tmpa, and its attribute 1 is kept as the template key in Data
        ' and smsID.
        dms.Record("tmpa") = dms.CallProg("WIN.EMAIL.TEMPLATE.MANAGE", dms.Record("SMSSEND"))
        dms.set_data("Data", 1, 0, 0, dms.data("tmpa", 1, 0, 0))

        smsID = dms.data("Data", 1, 0, 0)

        ' After the send the form returns to a blank new-template state, but Data keeps its
        ' message and link until they are replaced or removed.
        PopulateTemplates()

        TbDescription.Text = ""
        TamplateName.Text = ""
        TamplateDesc.Text = ""
        newOrNot = 0
        Link = ""
        ID = ""
        Return True
    End Function
    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddLink.Click
        Dim frmNew As frmCreateLink = Nothing
        Try
            'call the custom link form
            txt = "SMS"
            ' CloseF C replaces the link and D removes it; any other value leaves the text and
            ' Data unchanged.
            frmNew = New frmCreateLink(lnk, txt, dms.Record("Data"))
            frmNew.ShowDialog()

            If frmNew.CloseF = "C" Then

                dms.set_record("Data", frmNew.Data)
                ' This local insertPos hides the field and uses the live caret rather than the
                ' position saved on Leave.
                Dim insertPos As Integer = TbDescription.SelectionStart
                ' Caret 0 counts as no choice, so the marker keeps its old place, or goes to the
                ' start when there is no marker.
                If insertPos = 0 Then
                    insertPos = Math.Max(TbDescription.Text.IndexOf("/LINK/"), 0)
                End If
                'remove exsisting link
                insertPos = TbDescription.Text.Substring(0, insertPos).Replace("/LINK/", "").Length
                TbDescription.Text = TbDescription.Text.Replace("/LINK/", "")
                'insert new link
                TbDescription.Text = TbDescription.Text.Insert(Math.Min(insertPos, TbDescription.Text.Length), "/LINK/")
                lnk = frmNew.link


            End If

            If frmNew.CloseF = "D" Then

                'remove link from dms
                TbDescription.Text = TbDescription.Text.Replace("/LINK/", "")
                ' Emptying Data drops the message and link, so the next save sends blank
                ' attributes 5 and 6.
                dms.CreateRecordOnly("Data")
                lnk = ""
            End If


        Catch ex As Exception

            ' Trap any errors
            ' -------------------------------------------------------
            WriteDiagnostics("JalriTo.frmNewMarketingViewCampaign.AddSmslink - Error: " & ex.Message, Nothing)

        Finally
            ' Dispose from memory here, also when an error stopped the link
            ' -------------------------------------------------------
            If frmNew IsNot Nothing Then frmNew.Dispose()
        End Try
    End Sub
    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click

        ' ID comes only from clicking a row and is cleared after every save and delete.
        If ID = "" Then
            clsDmsData.DmsMsgbox("Please select template which you want to delete.", MsgBoxStyle.Exclamation, "Delete tamplate")
            Exit Sub
        End If

        If clsDmsData.DmsMsgbox("Are you sure you want to delete '" & smsName & "'?", MsgBoxStyle.YesNo, "Delete tamplate") = MsgBoxResult.Yes Then
            dms.CreateRecordOnly("smsDelete")
            ' Action 12 deletes the template with key ID; staff number and date go in attribute 4
            ' values 5 and 6.
            dms.set_data("smsDelete", 1, 1, 0, "12")
            dms.set_data("smsDelete", 1, 2, 0, ID)
            dms.set_data("smsDelete", 4, 5, 0, dmsuser.StaffNo)
            dms.set_data("smsDelete", 4, 6, 0, clsDmsData.Date())
            'delte tamplate
            dms.Record("tmpDela") = dms.CallProg("WIN.EMAIL.TEMPLATE.MANAGE", dms.Record("smsDelete"))

            'refresh the list
            PopulateTemplates()
            ' Clearing ID and newOrNot keeps a later save from updating the deleted template.
            ID = ""
            newOrNot = 0


        End If

    End Sub
End Class
