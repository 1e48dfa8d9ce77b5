' Manages the branch's Click-To-Mail letter templates and builds a proof mailing from them.
' LoadTemplates fills the shared 'data' record with the server directory, credentials, a test flag
' and paired reminder-type/filename lists. The grid, the row handlers, the upload path and the
' cleanup all index that record by multivalue position. Selecting a template in the list view
' initialises proofing; GenerateProof then writes a one-row CSV from the merge fields and creates,
' submits and cancels a mailing to fetch a proof PDF. Launched viewer processes and temp files are
' cleaned up in TidyUp when the form closes.
Imports System.IO
Imports DorleVo
Imports Navigator.Core.Common.Helpers

Public Class frmClickToMailTemplates
  Inherits TalvoTia.frmDmsBase
  ''' <summary>
  ''' Holds every Process this form launches (template viewers, the proof PDF, the login page) so
  ''' TidyUp can kill, close and dispose them on close.
  ''' </summary>
  Private _processes As ArrayList
  Private _ctm As ClickToMailV2
  ''' <summary>
  ''' Grid row last clicked, used as the multivalue position in 'data' attributes 2 and 3 when
  ''' uploading a replacement; it stays 0 until tblTemplates_RowClick sets it.
  ''' </summary>
  Private _rowNo As Integer
  ''' <summary>
  ''' True while LoadTemplates rebuilds the lists, so lvwTemplates_SelectedIndexChanged does not
  ''' start proofing from the clearing and refilling.
  ''' </summary>
  Private _loading As Boolean = False
  ''' <summary>
  ''' Set by InitialiseProofing once the mailing and letter parameters are fetched; GenerateProof
  ''' does nothing until it is True.
  ''' </summary>
  Private _proofInitialised As Boolean = False
  ''' <summary>
  ''' True only when both the username and the password read from 'data' attributes 4 and 5 are
  ''' non-empty.
  ''' </summary>
  Private _ctmValid As Boolean = False
  Private _ctmUser As String = String.Empty
  Private _ctmPword As String = String.Empty
  ''' <summary>
  ''' Taken from 'data' attribute 6 being exactly "1"; it changes the window title and which login
  ''' page DmsButton7 opens.
  ''' </summary>
  Private _inTestMode As Boolean = False

  Private Sub frmClickToMailTemplates_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
    Try
      SetUp()
    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.frmClickToMailTemplates_Load - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  ''' <summary>
  ''' Creates the branch's ClickToMailV2 client before LoadTemplates, since TidyUp and the row
  ''' handlers use _ctm.
  ''' </summary>
  Private Sub SetUp()
    Try
      ' Initialise Click-To-Mail
      txtDiagnostics.BorderStyle = BorderStyle.FixedSingle

      ' A Nothing _ctm makes tblTemplates_RowSelected exit early, so this must run before any row
      ' can be opened.
      _ctm = New ClickToMailV2(dmsuser.BranchNo)

      _processes = New ArrayList

      With tblTemplates
        .ColHeaderDesc(1) = "Reminder Type"
        .ColHeaderDesc(2) = "Filename"
      End With

      LoadTemplates()

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.SetUp - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  ''' <summary>
  ''' Calls WIN.CTM.GET.TEMPLATES with the branch number. It reads back attribute 1 (server
  ''' directory), 2 and 3 (reminder types and filenames, paired by multivalue position), 4 and 5
  ''' (credentials) and 6 (test flag), then rebuilds both template lists from the pairs.
  ''' </summary>
  Private Sub LoadTemplates()
    Dim i As Integer
    Try
      _loading = True

      ' Stores the user's email in 'fields' attribute 3; GenerateProof later passes it to
      ' SubmitMailing as both email arguments.
      dms.data("fields", 3, 0, 0) = dmsuser.Email
      tblTemplates.ClearTable()
      lvwTemplates.Items.Clear()

      With dms
        .CreateRecordOnly("update")
        .CreateRecordOnly("args")
        dms.CreateRecordOnly("data")
        .data("args", 1, 0, 0) = dmsuser.BranchNo
        .record("data") = .CallProg("WIN.CTM.GET.TEMPLATES", .record("args"))

        lblServerDirectory.Text = dms.data("data", 1, 0, 0)

        ' A trailing backslash lets filenames be appended directly, e.g. "\\srv\ctm" becomes
        ' "\\srv\ctm\" so OverwriteServer can write "\\srv\ctm\motrem.doc". An empty directory is
        ' left empty.
        If lblServerDirectory.Text <> "" AndAlso lblServerDirectory.Text.EndsWith("\") = False Then
          lblServerDirectory.Text &= "\"
        End If


        _ctmUser = dms.data("data", 4, 0, 0)
        _ctmPword = dms.data("data", 5, 0, 0)
        _inTestMode = (dms.data("data", 6, 0, 0) = "1")
        _ctmValid = _ctmUser <> "" And _ctmPword <> ""

        ' Add a message if no username/password exist.
        If Not _ctmValid Then
          clsDmsData.DmsMsgbox("The PARAMETER item, 'CTM.PARS." & dmsuser.BranchNo & "' does not contain CFHDM Username and/or Password", MsgBoxStyle.Exclamation, "Server Configuration")
        End If


        ' Offers default entries only when the directory is known but attribute 2 has no values;
        ' an empty directory is reported further down instead.
        If dms.Dcount("data", 2, 0) = 0 AndAlso lblServerDirectory.Text <> "" Then
          If clsDmsData.DmsMsgbox("There are no Click-To-Mail templates stored in the FL56 item, 'LETTER.CATEGORIES." & dmsuser.BranchNo & "'. " &
                               "Do you want create the default entry?",
                               MsgBoxStyle.YesNo Or MsgBoxStyle.Question,
                               "Server Configuration") = MsgBoxResult.Yes Then

            ' The defaults are written into 'data' itself, so the loop below lists
            ' Service/servicerem.doc as row 1 and MOT/motrem.doc as row 2 without reloading. The
            ' same record is then copied into 'update' and sent to the server.
            dms.data("data", 2, 1, 0) = "Service"
            dms.data("data", 3, 1, 0) = "servicerem.doc"
            dms.data("data", 2, 2, 0) = "MOT"
            dms.data("data", 3, 2, 0) = "motrem.doc"
            dms.record("update").StringVal = dms.record("data").StringVal
            dms.CallProg("WIN.CTM.UPDATE.TEMPLATES", dms.record("update"))

          End If
        End If

        If _inTestMode = True Then
          Me.Text = "Manage Click-To-Mail Templates - Running in Test Mode"
        End If


        If dms.data("data", 1, 0, 0) <> "" Then
          ' Rows are added in multivalue order 1..n, so grid row i and list view item i-1 both
          ' refer to position i in attributes 2 and 3.
          For i = 1 To dms.Dcount("data", 2, 0)
            Dim Templates() As String = {
                dms.data("data", 2, i, 0),
                dms.data("data", 3, i, 0)
            }
            tblTemplates.AddRow(Templates, False, False)
            Dim lvwItem As New ListViewItem(dms.data("data", 2, i, 0))
            lvwItem.SubItems.Add(dms.data("data", 3, i, 0))
            lvwTemplates.Items.Add(lvwItem)
          Next
        Else
          clsDmsData.DmsMsgbox("The PARAMETER item, 'DOCMAIL.PARAMS' does not contain a value <5> for Click-To-Mail directory", MsgBoxStyle.Information, "Server Configuration")
        End If
      End With
      _loading = False
    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.LoadTemplates - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  Private Sub TidyUp()
    Try
      ' Items are held as Object, so Kill, Close and Dispose are late-bound calls on the stored
      ' Process objects.
      For i = 1 To _processes.Count
        Dim ProcessItem As Object = _processes.Item(i - 1)
        Try
          ProcessItem.Kill()
        Catch ex As Exception
          ' The process may never have started or may already have exited.
        End Try
        ProcessItem.Close()
        ProcessItem.Dispose()
      Next

      Dim FileToDelete As String = ""
      ' Deletes the local copies tblTemplates_RowSelected may have made, one per filename in
      ' 'data' attribute 3. This is why the form's Closed handler must call TidyUp before
      ' disposing dms.
      For i = 1 To dms.Dcount("data", 2, 0)
        FileToDelete = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, dms.data("data", 3, i, 0))
        If File.Exists(FileToDelete) = True Then
          File.Delete(FileToDelete)
        End If
      Next

      ' The two fixed temp files that GenerateProof writes are removed as well.
      FileToDelete = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "ctmtest.csv")
      If File.Exists(FileToDelete) = True Then
        File.Delete(FileToDelete)
      End If

      FileToDelete = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "ctmproof.pdf")
      If File.Exists(FileToDelete) = True Then
        File.Delete(FileToDelete)
      End If

      _ctm.Dispose()
      _ctm = Nothing

      _processes.Clear()
      _processes = Nothing

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.TidyUp - Error: " & ex.Message, Nothing)
    End Try

  End Sub


  ''' <summary>
  ''' TidyUp reads 'data' through dms, so dms is disposed only after it returns.
  ''' </summary>
  Private Sub frmClickToMailTemplates_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Closed
    Try
      TidyUp()
      dms.Dispose()
      dms = Nothing
    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.frmClickToMailTemplates_Closed - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  ''' <summary>
  ''' RowNo is used directly as the multivalue position in attribute 3, matching the order
  ''' LoadTemplates added rows. Rows with no filename are ignored.
  ''' </summary>
  Private Sub tblTemplates_RowSelected(ByVal RowNo As Integer) Handles tblTemplates.RowSelected
    Try
      If IsNothing(_ctm) = True Then
        Exit Sub
      End If

      If dms.data("data", 3, RowNo, 0).Length > 0 Then
        ' get the local temp directory
        Dim Filename As String = lblServerDirectory.Text


        ' Filename is the server path, read through dms; LocalFileName is where the bytes are
        ' saved under the temp docs directory with the same name.
        If Filename.EndsWith("\") = False Then
          Filename &= "\"
        End If

        Filename &= dms.data("data", 3, RowNo, 0)

        Dim LocalFileName As String = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, dms.data("data", 3, RowNo, 0))

        Dim FileBytes As Byte() = dms.ReadFile(Filename)

        ' Only a non-empty read is saved and opened. The shell opens the saved file with whatever
        ' program is associated with its extension.
        If FileBytes.Length > 0 Then
          _ctm.SaveFileFromByteArray(FileBytes, LocalFileName)

          If IO.File.Exists(LocalFileName) Then
            Dim DocProcess As New Process
            DocProcess.StartInfo.FileName = LocalFileName
            DocProcess.StartInfo.UseShellExecute = True
            _processes.Add(DocProcess)
            DocProcess.Start()
          End If
        End If
      End If

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.tblTemplates_RowSelected - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  Private Sub DmsButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsButton1.Click
    Try
      Me.Close()
    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.DmsButton1_Click - Error: " & ex.Message, Nothing)
    End Try

  End Sub


  ''' <summary>
  ''' Asks for confirmation and then lets the user pick the replacement; the reminder type and file
  ''' name come from the row stored by tblTemplates_RowClick.
  ''' </summary>
  Private Sub DmsButton2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsButton2.Click
    Try
      Dim TempName As String = dms.data("data", 3, _rowNo, 0)
      Dim Reminder As String = dms.data("data", 2, _rowNo, 0)

      If clsDmsData.DmsMsgbox("Once you have selected your local copy the version on the server will be overwritten, do you wish to continue", MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, "Please Confirm " & TempName) = MsgBoxResult.Ok Then
        OverwriteServer(FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, TempName))
      End If

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.DmsButton2_Click - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  ''' <summary>
  ''' Sends the branch number, the reminder type at _rowNo and the chosen file's bare name to
  ''' WIN.CTM.SET.TEMPLATES. The chosen file's bytes go to the server directory only when the
  ''' reply's attribute 1 is "1".
  ''' </summary>
  Private Sub OverwriteServer(ByVal FileName As String)
    Try
      Dim NewFilename As String = String.Empty

      With OpenFileDialog1
        .InitialDirectory = FolderHelper.TempDocsDirectory
        .Filter = _ctm.TemplateFileFilterList
        ' Cancelling the dialog leaves NewFilename empty, which takes the "cancelled" branch
        ' below.
        If .ShowDialog = Windows.Forms.DialogResult.OK Then
          NewFilename = .FileName
        End If
      End With

      If NewFilename <> String.Empty Then
        ' The file bytes are read before any server call, so a read failure jumps to the Catch
        ' without changing the server entry.
        Dim Filedata As Byte() = _ctm.ReadTemplateFile(NewFilename, False)
        dms.data("args", 1, 0, 0) = dmsuser.BranchNo
        dms.data("args", 2, 0, 0) = dms.data("data", 2, _rowNo, 0)
        dms.data("args", 3, 0, 0) = Path.GetFileName(NewFilename)
        dms.CreateRecordOnly("res")
        dms.record("res") = dms.CallProg("WIN.CTM.SET.TEMPLATES", dms.record("args"))

        If dms.data("res", 1, 0, 0) = "1" Then
          ' We can save the file down now
          dms.WriteFile(lblServerDirectory.Text & dms.data("args", 3, 0, 0), Filedata)

        End If
        ' Reloads in either case so the grid shows the filename the server now holds.
        LoadTemplates()

      Else
        clsDmsData.DmsMsgbox("File overwrite cancelled", MsgBoxStyle.Information, "Action Cancelled")
      End If

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.OverwriteServer - Error: " & ex.Message, Nothing)
    End Try
  End Sub


  Private Sub tblTemplates_RowClick(ByVal RowNo As Integer) Handles tblTemplates.RowClick
    Try
      _rowNo = RowNo

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.tblTemplates_RowClick - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  Private Sub GetLetterParameters()
    Try
      dms.CreateRecordOnly("targs")
      dms.CreateRecordOnly("letterparams")

      dms.data("targs", 1, 0, 0) = dmsuser.BranchNo
      ' Fills 'letterparams'; GenerateProof reads the template folder from attribute 5 and the
      ' file name from attribute 2, value 1.
      dms.record("letterparams") = dms.CallProg("WIN.DOCMAIL.GET.LETTERNAME", dms.record("targs"))

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.GetLetterParameters - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  Private Sub GetDocmailParams()
    Try
      dms.CreateRecordOnly("docmailparams")
      dms.CreateRecordOnly("dummy")

      dms.data("dummy", 1, 0, 0) = "dum"
      ' The called program is given a placeholder argument; 'docmailparams' attribute 9 is the
      ' value GenerateProof parses as the maximum order price.
      dms.record("docmailparams") = dms.CallProg("WIN.DOCMAIL.PARAMS", dms.record("dummy"))

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.GetDocmailParams - Error: " & ex.Message, Nothing)
    End Try
  End Sub


  ''' <summary>
  ''' Runs on each list selection outside loading. It refreshes both parameter records and adds the
  ''' default merge fields only when the field list is empty, so edited fields survive reselection.
  ''' </summary>
  Private Sub InitialiseProofing()
    Try
      GetDocmailParams()
      GetLetterParameters()
      _proofInitialised = True
      txtDiagnostics.Text = ""

      If lvwFields.Items.Count = 0 Then
        AddDefaultFields()
      End If
    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.InitialiseProofing - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  Private Sub AddDefaultFields()
    Try

      ' Each default field gets a sample value of its own name in brackets, e.g. "Surname" with
      ' "[Surname]", which becomes the CSV's data row.
      Dim FieldCollection() As String = "fullname,Title,Firstname,Surname,Address 1,Address 2,Address 3,Address 4,Address 5,VehicleReg,VehicleMake,VehicleModel,Felicitation,Salutation,RegDate,ServiceDate,MOTDate,StaffName".Split(","c)

      For Each Field As String In FieldCollection
        Dim Field_Value As New ListViewItem
        With Field_Value
          .Text = Field
          .SubItems.Add("[" & Field & "]")
        End With
        lvwFields.Items.Add(Field_Value)
      Next

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.AddDefaultFields - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  Private Sub lvwTemplates_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lvwTemplates.SelectedIndexChanged
    Try
      If _loading = True Then
        Exit Sub
      End If

      InitialiseProofing()
    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.lvwTemplates_SelectedIndexChanged - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  Private Sub DmsButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsButton3.Click
    Try
      ' Needs both a name ('fields' attribute 1) and a value (attribute 2); either being empty
      ' does nothing.
      If dms.data("fields", 1, 0, 0) <> "" And dms.data("fields", 2, 0, 0) <> "" Then
        AddField()
      End If
    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.DmsButton3_Click - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  Private Sub AddField()
    Dim FieldName As String
    Dim FieldValue As String
    Dim ItemFound As Boolean
    Dim RemoveIndex As Integer

    Try
      FieldName = dms.data("fields", 1, 0, 0)
      FieldValue = dms.data("fields", 2, 0, 0)

      RemoveIndex = -1
      ItemFound = False

      ' The name match ignores case, and if several items match, the last one found is updated.
      For Each Item As ListViewItem In lvwFields.Items
        If Item.Text.ToUpper = FieldName.ToUpper Then
          ItemFound = True
          RemoveIndex = Item.Index
        End If
      Next

      If Not ItemFound Then
        Dim Field_Value As New ListViewItem(FieldName)
        Field_Value.SubItems.Add(FieldValue)
        lvwFields.Items.Add(Field_Value)
      Else
        ' The field already exists, so update its sample value.
        lvwFields.Items(RemoveIndex).SubItems(1).Text = FieldValue
      End If

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.AddField - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  ''' <summary>
  ''' Removes the field whose name matches 'fields' attribute 1, ignoring case; when several match,
  ''' the last one is removed, and no match removes nothing.
  ''' </summary>
  Private Sub DmsButton4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsButton4.Click
    Dim RemoveIndex As Integer

    Try
      If dms.data("fields", 1, 0, 0) = String.Empty Then
        Exit Sub
      End If

      RemoveIndex = -1
      For Each Item As ListViewItem In lvwFields.Items
        If Item.Text.ToUpper = dms.data("fields", 1, 0, 0).ToUpper Then
          RemoveIndex = Item.Index
        End If
      Next

      If RemoveIndex >= 0 Then
        lvwFields.Items.RemoveAt(RemoveIndex)
      End If

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.DmsButton4_Click - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  Private Sub DmsButton5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsButton5.Click
    Try
      If lvwFields.Items.Count = 0 Then
        clsDmsData.DmsMsgbox("Please use the fields list to create at least one merge field item to use in the proofing sequence", MsgBoxStyle.Information, "Proofing Fields")
        Exit Sub
      End If

      txtDiagnostics.Text = ""
      GenerateProof()

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.DmsButton5_Click - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  ''' <summary>
  ''' Runs the whole proofing sequence in order. It creates a mailing, adds the letter template,
  ''' adds the CSV list, gets a price estimate, submits, fetches the proof PDF, then cancels the
  ''' mailing. Each step runs only if the one before returned a usable ID, and a failure shows the
  ''' client's LastErrorMessage.
  ''' </summary>
  Private Sub GenerateProof()
    Try
      Dim TestFile As String
      Dim TotalPages As Double

      If _proofInitialised = False Then
        Exit Sub
      End If

      TestFile = ""
      TotalPages = 0

      ' Double.Parse throws on an empty or non-numeric attribute 9, which ends the proof in the
      ' Catch before anything is shown.
      TotalPages = Double.Parse(dms.data("docmailparams", 9, 0, 0))
      txtDiagnostics.Text = "CTM Credentials - " & _ctm.CTMUsername
      If _ctm.TestMode = True Then
        txtDiagnostics.AppendText(Environment.NewLine & "System *IS* running in test-mode!")
      Else
        txtDiagnostics.AppendText(Environment.NewLine & "System *IS NOT* running in test-mode!")
      End If


      txtDiagnostics.AppendText(Environment.NewLine & "Max Price on Orders = £" & TotalPages.ToString("0.00"))
      txtDiagnostics.AppendText(Environment.NewLine & "Current CTM Balance = £" & _ctm.GetAccountBalance.ToString("0.00"))
      txtDiagnostics.AppendText(Environment.NewLine & "Building mail file using fields, added above...")
      Dim Fields As String = ""
      Dim FieldNames As String = ""
      Dim Values As String = ""

      ' Builds two comma-joined lines: names, then sample values. With only Title and Surname in
      ' the list, the file is "Title,Surname" and then "[Title],[Surname]".
      For Each Item As ListViewItem In lvwFields.Items
        If Fields.Length > 0 Then
          Fields &= ","
        End If
        Fields &= Item.Text

        If FieldNames.Length > 0 Then
          FieldNames &= ","
        End If
        FieldNames &= Item.SubItems(1).Text
      Next

      Values = Fields & Environment.NewLine & FieldNames

      TestFile = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "ctmtest.csv")
      Dim oStreamWriter As New StreamWriter(TestFile)
      oStreamWriter.Write(Values.ToString)
      oStreamWriter.Close()

      ' Shown modally; all chosen options are read back before Dispose.
      Dim Properties As New frmDocMailProperties
      With Properties
        .WindowText = "Click-To-Mail Document Options for Proofing File"
      End With
      Properties.ShowDialog()

      Dim DocumentType As String = Properties.DocumentType
      ' "default" choices are mapped to concrete values: A4Letter for the document type, and an
      ' empty name format.
      If DocumentType = "default" Then
        DocumentType = "A4Letter"
      End If

      Dim IsMonoChrome As Boolean = Properties.IsMonoChrome
      Dim IsDuplex As Boolean = Properties.IsDuplex
      Dim DeliveryType As String = Properties.DeliveryType
      Dim CourierSelf As Boolean = Properties.CourierToSelf
      Dim DespatchDate As Date = Properties.DespatchDate
      Dim DespatchASAP As Boolean = Properties.DespatchASAP
      Dim NameFormat As String = Properties.AddressNameFormat
      If NameFormat = "default" Then
        NameFormat = ""
      End If

      Dim Prefix As String = Properties.AddressNamePrefix
      Dim DiscountCode As String = Properties.DiscountCode
      Dim AddressSectionFont As String = Properties.AddressSectionFont
      If AddressSectionFont = "" Then
        AddressSectionFont = "Arial 10"
      End If
      Dim OurAddressToMailing As Boolean = Properties.AddOurAddressToMailing

      Properties.Dispose()

      Dim MailingID As System.Guid
      MailingID = _ctm.CreateMailing(DocumentType, "Proof File", "Aftersales Contact Management - Proof Letter",
                               IsMonoChrome, IsDuplex, DeliveryType, CourierSelf, DespatchASAP, DespatchDate, Prefix, NameFormat, DiscountCode, "")
      txtDiagnostics.AppendText(Environment.NewLine & "Created Mailing, Unique ID = " & MailingID.ToString)


      ' An ID whose text starts with "000" counts as a failure; e.g. an all-zero Guid
      ' "00000000-0000-..." stops the sequence here.
      If Not IsNothing(MailingID) And Not MailingID.ToString.StartsWith("000") Then
        Dim TemplatePath As String = dms.data("letterparams", 5, 0, 0)

        If TemplatePath.EndsWith("\") = False Then
          TemplatePath &= "\"
        End If

        ' Uploads the letter named by 'letterparams' attribute 2 value 1 from the folder in
        ' attribute 5, with a backslash added if missing.
        Dim FileName As String = TemplatePath & dms.data("letterparams", 2, 1, 0)
        Dim TemplateID As System.Guid
        TemplateID = _ctm.AddTemplate(MailingID, "Proof Template", dms.data("letterparams", 2, 1, 0),
                                      FileName, DocumentType, True, AddressSectionFont, "Document", "", False, False, "", "", False, 1, 1, "", False)
        If Not IsNothing(TemplateID) And Not TemplateID.ToString.StartsWith("000") Then
          txtDiagnostics.AppendText(Environment.NewLine & "Template uploaded, Unique ID = " & TemplateID.ToString)

          Dim ListFilename As String = "ctmtest.csv"
          TestFile = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, ListFilename)
          Dim ListID As System.Guid
          ' Uploads the ctmtest.csv written above as the mailing's CSV list.
          ListID = _ctm.AddMailingList(MailingID, ListFilename, TestFile, "CSV", True, "", "", "", "")

          If Not IsNothing(ListID) And Not ListID.ToString.StartsWith("000") Then
            txtDiagnostics.AppendText(Environment.NewLine & "Mail List uploaded, Unique ID = " & ListID.ToString)
            Dim PriceEstimate As Double = _ctm.GetPriceEstimate(DocumentType, IsMonoChrome, IsDuplex, DeliveryType, "C5", "", 1, 10, 10, 0, 0, 0, DiscountCode)
            txtDiagnostics.AppendText(Environment.NewLine & "Price estimate for 10 letters = £" & PriceEstimate.ToString("0.00"))
            txtDiagnostics.AppendText(Environment.NewLine & "Submitting details for processing...")
            ' TotalPages (the parsed maximum price) is passed as the submission limit, and the
            ' user's email from LoadTemplates fills both email arguments.
            Dim SubmissionStatus As String = _ctm.SubmitMailing(MailingID, True, True, TotalPages, "", "Topup", True, dms.data("fields", 3, 0, 0), dms.data("fields", 3, 0, 0), "", "")
            txtDiagnostics.AppendText(Environment.NewLine & "Submission Complete, Status = " & SubmissionStatus)

            Dim ProofFileBytes As Byte() = _ctm.GetProofFile(MailingID)

            ' The proof is saved as ctmproof.pdf and opened by the shell; TidyUp deletes it on
            ' close.
            If ProofFileBytes.Length > 0 Then
              TestFile = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "ctmproof.pdf")
              _ctm.SaveFileFromByteArray(ProofFileBytes, TestFile)

              If IO.File.Exists(TestFile) Then
                Dim ProofProcess As New Process
                ProofProcess.StartInfo.FileName = TestFile
                ProofProcess.StartInfo.UseShellExecute = True
                _processes.Add(ProofProcess)
                ProofProcess.Start()
              End If
            End If

            ' Cancelling runs whether or not proof bytes came back, once the list upload has
            ' succeeded.
            txtDiagnostics.AppendText(Environment.NewLine & "Cancelling Mail...")
            SubmissionStatus = _ctm.CancelMailing(MailingID)
            txtDiagnostics.AppendText(" " & SubmissionStatus)

          Else
            txtDiagnostics.AppendText(Environment.NewLine & "Unable to Upload Mail List: " & _ctm.LastErrorMessage)
          End If
        Else
          txtDiagnostics.AppendText(Environment.NewLine & "Unable to Upload Template: " & _ctm.LastErrorMessage)
        End If
      Else
        txtDiagnostics.AppendText(Environment.NewLine & "Unable to Create Mailing: " & _ctm.LastErrorMessage)
      End If


    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.GenerateProof - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  ''' <summary>
  ''' Copies the selected field's name and sample value into 'fields' attributes 1 and 2, which the
  ''' add and remove buttons then act on.
  ''' </summary>
  Private Sub lvwFields_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lvwFields.SelectedIndexChanged
    Try
      If lvwFields.SelectedItems.Count = 0 Then
        Exit Sub
      End If

      dms.data("fields", 1, 0, 0) = lvwFields.Items.Item(lvwFields.SelectedItems(0).Index).Text
      dms.data("fields", 2, 0, 0) = lvwFields.Items.Item(lvwFields.SelectedItems(0).Index).SubItems(1).Text

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.lvwFields_SelectedIndexChanged - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  ''' <summary>
  ''' Replaces whatever is in the field list with the default set.
  ''' </summary>
  Private Sub DmsButton6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsButton6.Click
    Try
      lvwFields.Items.Clear()
      AddDefaultFields()

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.DmsButton6_Click - Error: " & ex.Message, Nothing)
    End Try
  End Sub

  ''' <summary>
  ''' Opens the service's test or live login page depending on _inTestMode. The Process is tracked
  ''' in _processes so TidyUp disposes it.
  ''' </summary>
  Private Sub DmsButton7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DmsButton7.Click
    Try
      Dim TestFile As String = "https://www.cfhdocmail.com"

      If _inTestMode Then
        TestFile &= "/Test/login.aspx"
      Else
        TestFile &= "/Live/login.aspx"
      End If

      _processes.Add(New Process)
      _processes.Item(_processes.Count - 1).Start(TestFile)

    Catch ex As Exception
      WriteDiagnostics("JalriTo.frmClickToMailTemplates.DmsButton7_Click - Error: " & ex.Message, Nothing)
    End Try
  End Sub
End Class
