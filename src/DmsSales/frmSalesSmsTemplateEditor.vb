' Edits SMS templates through host programs, keeping the message in the "SMS" record and any link
' details in the "Data" record. Load starts an empty "Data" record, fills the available-fields
' table and starts filling the template list. Picking a template reads it into "SMS" and copies
' its link fields into "Data". The link dialog can replace "Data" and keeps a single /LINK/ marker
' in the text. Saving sends an "SMSSEND" record to the manage program as a create or an update,
' then refreshes the list and resets the editor.
Imports DorleVo

Public Class frmSalesSmsTemplateEditor
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Chooses the save action: true gives a create, false an update of templateID. It becomes
    ''' false only once a template is picked from the list.
    ''' </summary>
    Private newTemp As Boolean = True
    Private Link As String = ""
    Public lnk As String = ""
    Private txt As String = ""

    ''' <summary>
    ''' Set from column 0 of the picked list row, sent as value 1.2 on updates, and cleared after
    ''' each save.
    ''' </summary>
    Public Property templateID()

    ''' <summary>
    ''' Sent as field 9 when listing and saving templates; the value "2" also changes the code sent
    ''' when requesting available fields.
    ''' </summary>
    Public Property Type()

    ''' <summary>
    ''' Reads and writes field 7 of "SMS", the field that save copies into field 8 of the outgoing
    ''' record.
    ''' </summary>
    Public Property smstext()
        Set(value)
            dms.set_data("SMS", 7, 0, 0, value)
        End Set
        Get
            Return dms.get_data("SMS", 7, 0, 0)
        End Get
    End Property
    Public ReadOnly Property smsName()
        Get
            Return dms.get_data("SMS", 1, 0, 0)
        End Get
    End Property
    Public ReadOnly Property Data As PrideRel.DynamicArray
        Get
            Return dms.get_record("Data")
        End Get
    End Property

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Load reads Type, so this must be called before the form is shown for "2" to reach the field
    ''' and template requests.
    ''' </summary>
    Public Sub fromJob()
        Type = "2"
        btnCancel.Visible = False
    End Sub

    Private Sub frmSalesSmsTemplateEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("Data")
            PopulateFields()
            PopulateTemplates()
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesSmsTemplateEditor.frmSalesSmsTemplateEditor_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the manage program for action "9", filtered by Type; the list fills asynchronously, so
    ''' it may still be empty when Load returns.
    ''' </summary>
    Private Sub PopulateTemplates()
        dms.CreateRecordOnly("tmpRecord")
        dms.set_data("tmpRecord", 1, 0, 0, "9")
        dms.set_data("tmpRecord", 9, 0, 0, Type)
        TamplatesList.PopulateCallAsync("WIN.EMAIL.TEMPLATE.MANAGE", dms.get_record("tmpRecord"), False)
    End Sub

    Private Sub PopulateFields()
        dms.CreateRecordOnly("params")
        dms.set_data("params", 1, 0, 0, "2")
        If Type = "2" Then
            dms.set_data("params", 1, 0, 0, "6")
        End If
        TblAvailableFields.PopulateCall("WIN.GET.EMAIL.FIELDS", dms.get_record("params"))
    End Sub

    Private Sub btnNewTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewTemplate.Click
        Try
            If clsDmsData.DmsMsgbox("This will create a brand new template and clear your current selection, OK?", MsgBoxStyle.YesNo, Nothing) = MsgBoxResult.Yes Then
                TbDescription.Text = ""
                TamplateName.Text = ""
                TamplateDesc.Text = ""
                newTemp = True
            End If
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesSmsTemplateEditor.btnNewTemplate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnSaveTemplate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveTemplate.Click
        Try
            If TamplateName.Text.Trim = "" Then
                clsDmsData.DmsMsgbox("Please enter a name for this tamplate", MsgBoxStyle.Exclamation, "Tamplate")
                Exit Sub
            End If

            ' Value 1.1 holds the action: "10" creates a template and "7" updates the one named in
            ' value 1.2.
            dms.CreateRecordOnly("SMSSEND")
            If newTemp = True Then
                dms.set_data("SMSSEND", 1, 1, 0, "10")
            Else
                dms.set_data("SMSSEND", 1, 1, 0, "7")
                dms.set_data("SMSSEND", 1, 2, 0, templateID)
            End If

            dms.set_data("SMSSEND", 2, 0, 0, TamplateName.Text)
            dms.set_data("SMSSEND", 3, 0, 0, TamplateDesc.Text)
            dms.set_data("SMSSEND", 4, 3, 0, dmsuser.StaffNo)
            dms.set_data("SMSSEND", 4, 4, 0, clsDmsData.[Date]())
            ' Fields 4 and 5 are the link details held in "Data", set either by picking a template
            ' or by the link dialog.
            dms.set_data("SMSSEND", 5, 0, 0, dms.get_data("Data", 4, 0, 0))
            dms.set_data("SMSSEND", 6, 0, 0, dms.get_data("Data", 5, 0, 0))
            dms.set_data("SMSSEND", 8, 0, 0, dms.get_data("SMS", 7, 0, 0))
            dms.set_data("SMSSEND", 9, 0, 0, Type)

            dms.CreateRecordOnly("tmpa")
            ' The manage program's reply is stored in "tmpa"; the list is then requested again so
            ' a new or renamed template appears.
            dms.set_record("tmpa", dms.CallProg("WIN.EMAIL.TEMPLATE.MANAGE", dms.get_record("SMSSEND")))
            PopulateTemplates()
            TbDescription.Text = ""
            TamplateName.Text = ""
            TamplateDesc.Text = ""
            newTemp = True
            Link = ""
            templateID = ""

        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesSmsTemplateEditor.BtnSaveTemplate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

    Private Sub AddLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddLink.Click
        Try
            txt = "SMS"
            Dim linkForm As New JalriTo.frmCreateLink(lnk, txt, dms.get_record("Data"))
            Try
                linkForm.ShowDialog()
                If linkForm.CloseF = "C" Then
                    dms.set_record("Data", linkForm.Data)
                    Dim i As Integer
                    ' With the caret at 0, the existing marker's position is used instead. For "Hi
                    ' /LINK/ there" that gives 3, and the text comes back unchanged.
                    i = CInt(TbDescription.SelectionStart)
                    If i = 0 Then
                        i = Math.Max(TbDescription.Text.IndexOf("/LINK/"), 0)
                    End If
                    ' Converts the position to one in the text without the marker. With the caret
                    ' at 12 in "Hi /LINK/ there", the prefix "Hi /LINK/ th" becomes "Hi  th",
                    ' length 6, so the result is "Hi  th/LINK/ere".
                    i = TbDescription.Text.Substring(0, i).Replace("/LINK/", "").Length
                    TbDescription.Text = TbDescription.Text.Replace("/LINK/", "")
                    TbDescription.Text = TbDescription.Text.Insert(Math.Min(i, TbDescription.Text.Length), "/LINK/")
                    lnk = linkForm.link
                End If
                ' "D" removes the link: the marker is stripped, "Data" is reset to empty and lnk
                ' is cleared.
                If linkForm.CloseF = "D" Then
                    TbDescription.Text = TbDescription.Text.Replace("/LINK/", "")
                    dms.CreateRecordOnly("Data")

                    lnk = ""

                End If
            Finally
                linkForm.Dispose()
                linkForm = Nothing
            End Try
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesSmsTemplateEditor.AddLink_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesSmsTemplateEditor.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub TblAvailableFields_RowSelected(ByVal RowNo As Integer) Handles TblAvailableFields.RowSelected
        ' This local txt hides the form's txt field, which stays untouched here.
        Dim txt As String = ""
        Dim i As Integer

        txt = TblAvailableFields.data(RowNo, 1, 1)
        i = CInt(TbDescription.SelectionStart)
        If TbDescription.Text Is Nothing Then
            TbDescription.Text = " "
        End If
        ' Puts the field text from column 1 of the chosen row at the caret, then moves the caret
        ' past it so the next field follows on.
        TbDescription.Text = TbDescription.Text.Insert(i, txt)
        TbDescription.SelectionStart = i + txt.Length

    End Sub

    Private Sub TamplatesList_RowSelected(ByVal RowNo As Integer) Handles TamplatesList.RowSelected
        Try
            templateID = TamplatesList(RowNo, 0)
            ' Loads the chosen template into "SMS" with an exclusive read.
            dms.createrecord("SMS", "EMAIL.TEMPLATES", templateID, DorleVo.clsDmsData.ReadAction.exclusive)
            ' A non-empty field 5 marks a template with a link; its fields 4 and 5 go into "Data"
            ' and lnk comes from value 4.1.1. Otherwise "Data" is reset so a previous link does
            ' not carry over.
            If dms.get_data("SMS", 5, 0, 0) <> "" Then
                dms.set_data("Data", 4, 0, 0, dms.get_data("SMS", 4, 0, 0))
                dms.set_data("Data", 5, 0, 0, dms.get_data("SMS", 5, 0, 0))
                lnk = dms.get_data("SMS", 4, 1, 1)
            Else
                dms.CreateRecordOnly("Data")
                lnk = ""
            End If

            newTemp = False
        Catch ex As Exception
            WriteDiagnostics("DmsSales.frmSalesSmsTemplateEditor.TamplatesList_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
