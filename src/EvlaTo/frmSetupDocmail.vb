Imports DorleVo.clsDmsData
Imports System.Drawing.Printing
Imports DorleVo
Imports Navigator.Core.Common.Helpers

''' <summary>
''' Maintenance of Click-to-mail templates
''' </summary>
Public Class frmSetupDocmail

#Region "Methods"
	Private _DmParams As clsDmsData = New clsDmsData
	Private _Assembly_JalriTo As System.Reflection.Assembly
	Private _Assembly_DmsObjects As System.Reflection.Assembly
	Private _fUtil As FileUtility = New FileUtility
	''' <summary>
	''' Declared WithEvents so the completion, error and message handlers follow whatever instance
	''' is assigned here.
	''' </summary>
	Private WithEvents _dmsDocMail As Mailing
	Private _DocMailUsername As String
	Private _DocMailPassword As String
	Private _emailOnErr As String
	Private _emailOnSuccess As String
	''' <summary>
	''' Index layout read by frmSetupDocmail_Load: 0 name, 1 to 4 address lines, 5 registration, 6
	''' make, 7 model, 8 email, 9 title, 10 first name, 11 surname.
	''' </summary>
	Private _dummyCustomer() As String = {"Mr Test Customer", "23 Test Lane", "Anytown", "Sometown", "AB1 2CD", "AB10 CDE", "Jaguar", "XJ", "support@dealer-support.example", "Mr", "Test", "Customer"}
	Private _userEmail As String
	''' <summary>
	''' 1-based row of the selected template in dmsTableTemplates.
	''' </summary>
	Private _currRow As Integer
	Private _templateList() As String
	Private _fileFilters As String
	Private _jalriTo As Object
	Private _dmsUser As Object
	Private _docName As String
	Private _proofFile As String
	Private _DelProofFile As String
	Private _proofImage As Image
	Private _AppExecPath As String = String.Empty
	Private _AppExecDir As String = String.Empty
	Private _testCust As TestCust
	Private _proofCount As Integer = 0
	''' <summary>
	''' Holds the last status message shown, not only errors.
	''' </summary>
	Private _lastErr As String = String.Empty
#End Region

#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub
#End Region


#Region "DocMail"

#Region "DmsMail Functions"

	''' <summary>
	''' Clean up the form
	''' </summary>
	Private Sub CleanUp()
		' Only references are cleared; nothing here is disposed.
		Try
			_testCust = Nothing
			_dmsUser = Nothing
			_jalriTo = Nothing
			_dmsDocMail = Nothing
			_Assembly_JalriTo = Nothing
			_Assembly_DmsObjects = Nothing
			_fUtil = Nothing
			_DmParams = Nothing
		Catch ex As Exception
			LogError("frmSetupDocmail_CleanUp - Error: " & ex.Message)
		End Try
	End Sub

	''' <summary>
	''' Remove selected DocMail document from the server and from the list
	''' </summary>
	Private Sub RemoveDoc()
		Dim intRemoveRow As Integer
		' Get the currently selected Row
		intRemoveRow = _currRow

		Try
			' Both records are created only if absent, so repeated removes reuse them.
			If dms.RecordExists("delete") = False Then dms.CreateRecordOnly("delete")
			If dms.RecordExists("delres") = False Then dms.CreateRecordOnly("delres")
			' The server is told the name shown in lblTemplate while the table row removed is
			' _currRow, so both must refer to the same template.
			dms.data("delete", 1, 0, 0) = lblTemplate.Text
			' A first field of "1" in the reply means the delete succeeded; anything else leaves
			' the row in place.
			dms.record("delres") = dms.CallProg("WIN.DOCMAIL.DELETE", dms.record("delete"))
			' Check if the delete was successful
			If dms.data("delres", 1, 0, 0) = "1" Then
				' Remove the entry from the list
				dmsTableTemplates.DeleteRow(intRemoveRow)
			End If
			' Runs whether or not the delete succeeded; it rebuilds the table, resets _currRow to
			' 1 and refreshes the balance.
			PopulateTemplateList()
		Catch ex As Exception
			clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _dmsDocMail.ProductName)
			LogError("frmSetupDocmail_RemoveDoc - Error: " & ex.Message)
		End Try
	End Sub

	''' <summary>
	''' Populate the table of available DocMail templates
	''' </summary>
	Private Sub PopulateTemplateList()
		Dim strFileName As String = String.Empty
		Dim strDocFormat As String = String.Empty
		Dim DocMailOptions As New DocMailParameters
		Dim strFormatList() As String = Nothing
		Dim intCount As Integer = 0
		Try
			_templateList = _dmsDocMail.templatesOnServer
			If _templateList IsNot Nothing Then
				' Get an array containing the DocMailParameters.DocumentFormat for each template on the server
				' We only need this to display a "human readable" document format in the list
				strFormatList = _dmsDocMail.TemplateFormatsOnLoad
				With dmsTableTemplates
					.ClearTable()
					.Cols = 2
					.ColHeaderDesc(1) = "Template Name"
					.ColWidth(1) = 200

					.ColHeaderDesc(2) = "Document Format"
					For Each tempName In _templateList
						strFileName = _fUtil.FileNameFromPath(tempName)
						If strFileName <> "" Then
							' strFormatList is read at the template's position in _templateList,
							' not at its table row, so intCount must advance for skipped entries
							' too. A non-numeric format makes Integer.Parse throw, which is logged
							' and rethrown.
							strDocFormat = DocMailOptions.DocFormatString(Integer.Parse((strFormatList(intCount))))
							.AddRow(New String() {strFileName, strDocFormat}, False, False)
						End If
						intCount += 1
					Next
				End With
				' _currRow is 1-based and every lookup reads _templateList(_currRow - 1). Table
				' rows line up with _templateList positions only while no entry is skipped for an
				' empty file name. A zero-length list makes element 0 throw here, and the error is
				' rethrown wrapped to the caller.
				_currRow = 1
				lblTemplate.Text = System.IO.Path.GetFileName(_templateList(_currRow - 1))
				' Update the balance for the currently-logged-in DocMail account
				GetBalance()
			End If
		Catch ex As Exception
			LogError("frmSetupDocmail_PopulateTemplateList - Error: " & ex.Message)
			' Rethrown so the caller shows the error; the callers catch it.
			Throw New Exception("DocMail Error [PopulateTemplateList]: " & ex.Message)
		End Try
	End Sub

	''' <summary>
	''' Opens a File Dialog window to select a DocMail template to upload 
	''' If selected, the template is saved to the DocMail files folder and recorded with DocMail
	''' </summary>
	Private Sub AddNewTemplate()
		Dim strStartFolder As String
		strStartFolder = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
		Try
			With openFileDialog
				.Title = "Please Select a DocMail Template File"
				.InitialDirectory = strStartFolder
				.Filter = _fileFilters

				.ShowDialog()
			End With
		Catch ex As Exception
			clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, _dmsDocMail.ProductName)
			LogError("frmSetupDocmail_AddNewTemplate - Error: " & ex.Message)
		End Try
	End Sub


	''' <summary>
	''' Gets the requisite customer data from DMS and builds the test customer
	''' </summary>
	''' <param name="CustomerID">The customer ID from DMS</param>
	''' <param name="MailShotID">The MailShot (template) to use</param>
	Private Sub RunMailShotData(CustomerID As String, MailShotID As String)
		Dim arData() As String
		Dim V As Char = VM
		Dim arAddr() As String
		Dim oTestCust As TestCust

		Try
			' Call the MailShot Data Generator Program
			arData = _dmsDocMail.RunMailShotData(CustomerID, MailShotID, True,
												 _dmsUser.StaffNo,
												 _dmsUser.StaffName,
												 lblTemplate.Text)

			' Fields are separated by the value mark VM. The reads below need at least 53 fields,
			' up to index 52; fewer throw IndexOutOfRange, which is logged and rethrown to
			' dmsBtnCustomer_Click for display.
			arAddr = arData(0).Split(V)

			' Create the test customer object

			oTestCust = New TestCust(CustomerID)

			' Set the TestCust properties
			With oTestCust
				.CustomerName = arAddr(0)
				' Exactly four address lines joined by vbNewLine are expected, because TestMail
				' turns each vbNewLine into a comma to fill the four address columns of the sample
				' CSV.
				.CustomerAddr = arAddr(1) & vbNewLine & arAddr(2) & vbNewLine & arAddr(3) & vbNewLine & arAddr(4)
				.VehicleReg = arAddr(9)
				.VehicleMake = arAddr(7)
				.VehicleModel = arAddr(8)
				.Title = arAddr(50)
				.FirstName = arAddr(51)
				.Surname = arAddr(52)
				' The authorised user's email address 
				.EmailAddr = _dmsUser.Email

				lblCustName.Text = oTestCust.CustomerName
				lblCustAddr.Text = oTestCust.CustomerAddr
				' Store an unaltered copy of the array - useful for accessing data variables outside of DMS
				.RawData = arAddr
				_testCust = oTestCust
			End With

		Catch ex As Exception
			LogError("frmSetupDocmail_RunMailShotData - Error: " & ex.Message)
			Throw
		End Try
	End Sub


	Private Sub ClearProofs()
		Dim strProofs() As String = System.IO.Directory.GetFiles(FolderHelper.TempDocsDirectory, "*.png")
		Dim sProof As String

		' Delete any proofs from previous tests held in the Temp Docs directory
		For Each sProof In strProofs
			' Each delete has its own Try so one locked or missing file does not stop the rest.
			Try
				System.IO.File.Delete(sProof)
			Catch ex As Exception
				LogError("frmSetupDocmail_ClearProofs - Error: " & ex.Message)
			End Try
		Next
	End Sub


	''' <summary>
	''' Get the current balance for the logged-in user and update the lblBalance.Text value
	''' </summary>
	Private Sub GetBalance()
		Try
			Dim mailOpts As New MailingOptions
			' Create the Mailing Options - used only to get the balance
			mailOpts.ServiceMode = DocMailParameters.ServiceMode.Live
			mailOpts.AddressNameFormat = DocMailParameters.AddressNameFormats.FullName
			mailOpts.AddressNamePrefix = ""
			mailOpts.DeliverToMe = False
			mailOpts.DeliveryType = DocMailParameters.DeliveryTypes.Standard
			mailOpts.DespatchASAP = False
			mailOpts.DiscountCode = ""
			mailOpts.MinEnvelopeSize = DocMailParameters.EnvelopeSizes.AsRequired
			mailOpts.PaymentMethod = DocMailParameters.PaymentMethods.TopUp
			' Use the current instance of dmsDocMail 
			If _dmsDocMail.CreateNew(mailOpts,
									  "NavigatorClickToMailSetup",
									  "Navigator setup options") = True Then
				' FormatNumber gives two decimals with digit grouping, e.g. 1234.5 shows as
				' "1,234.50".
				lblBalance.Text = "Current Balance: £" & FormatNumber(_dmsDocMail.GetBalance(), 2)
			End If

		Catch ex As Exception
			LogError("frmSetupDocmail_GetBalance - Error: " & ex.Message)
		End Try
	End Sub

	''' <summary>
	''' Write a CSV file with the "Parameters, data, data..." format for DocMail to convert into a MailingList object
	''' </summary>
	Private Sub TestMail(FilePath As String)
		Dim strProofFile As String
		Dim DmsDocmailOptions As MailingOptions
		Dim newTemplate As Template
		Dim IsMonochrome As Boolean = False
		Dim sWriter As System.IO.TextWriter
		Dim strDataArray As String
		Dim arrDataLine1 As String
		Dim arrDataLine2 As String
		Dim mailList As MailingList
		Dim testName As String
		Dim trackCode As String
		Dim blnStarted As Boolean = False

		Try
			picProof.Image = _fUtil.GetDummyImage()
			If _proofImage IsNot Nothing Then
				_proofImage.Dispose()
				_proofImage = Nothing
			End If
			' Runs after the dummy image is shown and the earlier proof image is released, so its
			' file can be deleted; a delete that still fails only logs.
			ClearProofs()
			If _dmsDocMail.username = "" Then
				' Assigning a new instance to this WithEvents field moves the
				' ProcessMailAsync_Completed, Process_Error and Process_Message handlers over to
				' it.
				_dmsDocMail = New Mailing
			End If

			' Check if we have a sample customer loaded and initialise the test information
			If _testCust Is Nothing Then
				clsDmsData.DmsMsgbox("Please choose a sample customer using the 'Customer' button", vbExclamation, "Test Data")
				Exit Sub
			Else
				lblTestInfo.Text = "Initialising DocMail parameters..." & vbNewLine
			End If

			' Create the "Proof" filename and folder location
			_proofCount += 1
			strProofFile = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & _proofCount - 1 & "docmailProof.png"
			_DelProofFile = strProofFile

			' This path replaces the Desktop one above. ToOADate gives a fractional day count, so
			' each run gets a new name that the "*.png" pattern in ClearProofs still matches.
			strProofFile = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, $"{DateTime.Now.ToOADate()}docmailProof.png")
			' Create a basic Parameters file
			DmsDocmailOptions = New MailingOptions
			With DmsDocmailOptions
				.ServiceMode = DocMailParameters.ServiceMode.Live
				.AddressNameFormat = DocMailParameters.AddressNameFormats.FullName
				.AddressNamePrefix = ""
				.DeliverToMe = False
				.DeliveryType = DocMailParameters.DeliveryTypes.Standard
				.DespatchASAP = False
				.DiscountCode = ""
				.MinEnvelopeSize = DocMailParameters.EnvelopeSizes.AsRequired
				.PaymentMethod = DocMailParameters.PaymentMethods.TopUp
			End With


			' First create a sample Template using the File Path above and the current properties
			IsMonochrome = True
			newTemplate = New Template(FilePath, IsMonochrome)
			With newTemplate
				.IncludeAddressPanel = True
				.MailingGuid = _dmsDocMail.mailingGUID
				.Name = "Test Template"
				DmsDocmailOptions.Duplex = .IsDuplex
				DmsDocmailOptions.Monochrome = Not .IsColour
				DmsDocmailOptions.DocumentFormat = .docFormat

				DmsDocmailOptions.FontCode = .FontCodeNo(.AddressFont)

				DmsDocmailOptions.FontSize = .AddressFontSize

			End With


			strDataArray = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "NavigatorDocmailSampleMailList.csv")
			' Delete the existing file if there is one
			If System.IO.File.Exists(strDataArray) = True Then System.IO.File.Delete(strDataArray)

			' Write a CSV file to the Temp Docs Path
			sWriter = New System.IO.StreamWriter(New System.IO.FileStream(strDataArray, IO.FileMode.OpenOrCreate, IO.FileAccess.Write))
			arrDataLine1 = "Address 1,Address 2,Address 3,Address 4,Fullname,VehicleReg,VehicleMake,VehicleModel,EmailAddress,Title,FirstName,Surname"
			' The four vbNewLine-joined address lines become four CSV columns here, and the eight
			' fields after them make twelve values to match the twelve header names. Fields are
			' written unquoted, so each must be free of commas for the columns to line up.
			arrDataLine2 = _testCust.CustomerAddr.Replace(vbNewLine, ",")
			arrDataLine2 &= "," & _testCust.CustomerName & "," & _testCust.VehicleReg & "," & _testCust.VehicleMake & "," & _testCust.VehicleModel & "," & _testCust.EmailAddr & "," & _testCust.Title & "," & _testCust.FirstName & "," & _testCust.Surname
			sWriter.Write(arrDataLine1 & vbNewLine & arrDataLine2)
			sWriter.Flush()
			sWriter.Close()
			sWriter = Nothing

			' Create the MailingList object. (By default it assumes header info in the first row)
			mailList = New MailingList(strDataArray, DocMailParameters.MailingListFormats.CSV, False)
			' The first line written is the header row, so HasHeaders must stay True.
			mailList.HasHeaders = True

			testName = "EvlaTo.frmSetupDocmail.TestMail"
			trackCode = "Test DocMail settings from Mail Setup"

			With _dmsDocMail
				' Each step runs only if the one before it returned True.
				If .CreateNew(DmsDocmailOptions, testName, trackCode) Then
					If .AddTemplate(newTemplate, 1) = True Then
						If .AddMailingList(mailList) = True Then
							' Set before processing starts because the completion handler loads
							' the proof from _proofFile.
							_proofFile = strProofFile
							' Runs asynchronously; the result arrives in
							' ProcessMailAsync_Completed or Process_Error, and both re-enable the
							' Test button.
							.ProcessMailAsync(strProofFile, False, True, 0, False)
							blnStarted = True
						End If
					End If
				End If
			End With
			If Not blnStarted Then
				dmsBtnTest.Enabled = True
				lblTestInfo.Text = "The DocMail test could not be started."
			End If
		Catch ex As Exception
			LogError("frmSetupDocmail_TestMail - Error: " & ex.Message)
			dmsBtnTest.Enabled = True
			lblTestInfo.Text = ex.Message
		End Try
	End Sub

	Private Function DocName(FilePath As String) As String
		Dim strArray() As String

		' Only the text before the first dot is kept, e.g. "Letter.v2.docx" gives "Letter".
		strArray = System.IO.Path.GetFileName(FilePath).Split(CChar("."))

		Return strArray(0)
	End Function

	Private Sub frmSetupDocmail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
		Dim arrParams(0) As Object
		Dim oTestCust As TestCust
		Dim arrExt As String()
		Dim strExt As String
		arrParams(0) = False

		Try
			_AppExecPath = Application.ExecutablePath()
			_AppExecDir = _fUtil.FolderNameFromPath(_AppExecPath)


			' DmsObjects.dll must sit in the executable's folder; the user object is late-bound,
			' so its members are resolved only at run time.
			_Assembly_DmsObjects = System.Reflection.Assembly.LoadFrom(_AppExecDir & "\DmsObjects.dll")

			' Create the DMS user object
			_dmsUser = _Assembly_DmsObjects.CreateInstance("DmsObjects.User",
												True,
												System.Reflection.BindingFlags.CreateInstance,
												Nothing, arrParams, Nothing, Nothing)

			' Initialise the graphic image
			Panel3.BackColor = Color.WhiteSmoke
			lblCustName.Text = ""
			lblCustAddr.Text = ""
			Panel4.BackColor = Color.White
			Me.Text = "Navigator Click-to-Mail Setup"

			' A built-in sample customer lets a proof run before a real customer is picked.
			oTestCust = New TestCust("99999")
			With oTestCust
				.CustomerAddr = _dummyCustomer(1) & vbNewLine & _dummyCustomer(2) & vbNewLine & _dummyCustomer(3) & vbNewLine & _dummyCustomer(4)
				.CustomerName = _dummyCustomer(0)
				.VehicleReg = _dummyCustomer(5)
				.VehicleMake = _dummyCustomer(6)
				.VehicleModel = _dummyCustomer(7)
				.EmailAddr = _dummyCustomer(8)
				.Title = _dummyCustomer(9)
				.FirstName = _dummyCustomer(10)
				.Surname = _dummyCustomer(11)
				.RawData = _dummyCustomer
				lblCustName.Text = oTestCust.CustomerName
				lblCustAddr.Text = oTestCust.CustomerAddr
				_testCust = oTestCust
			End With

			_dmsDocMail = New Mailing

			' Both the username and the password must be non-empty for proofs to be allowed.
			dmsBtnTest.Enabled = (_dmsDocMail.username.Length > 0 And _dmsDocMail.password.Length > 0)
			_fileFilters = String.Empty
			' Load the file types we're interested in (templates, not CSVs)
			arrExt = _dmsDocMail.templateExtensions()
			For Each strExt In arrExt
				If _fileFilters.Length > 0 Then
					_fileFilters &= "|"
				End If
				' Each extension is expected with its leading dot; ".doc" and ".rtf" give
				' "(*.doc)|*.doc|(*.rtf)|*.rtf".
				_fileFilters &= "(*" & strExt & ")|*" & strExt
			Next

			PopulateTemplateList()

			' Check if the Test button can be enabled or not (DocMail username/password must be set)
			If dmsBtnTest.Enabled = False Then
				lblTestInfo.Text = "This system is not configured to use DMS eDoc. Please contact DMS Support for assistance."
			End If
			picProof.Image = _fUtil.GetDummyImage

		Catch ex As Exception
			LogError("frmSetupDocmail_frmSetupDocmail_Load - Error: " & ex.Message)
			clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, "Navigator Click-to-Mail")
		End Try

	End Sub

	Private Sub openFileDialog_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles openFileDialog.FileOk
		Dim FileUpload As IO.FileStream = Nothing
		Dim strFilePath As String = openFileDialog.FileName
		Dim strServerFileName As String = ""
		Try
			Dim newOptions As New SavedDocumentOptions(System.IO.Path.GetFileName(strFilePath))
			With newOptions
				.isColour = True
				.isDuplex = False
				.ProtectionPassword = String.Empty
				.EncryptionPassword = String.Empty
				.DocFormat = 0
				.TemplateFormat = 0
				.FontCode = "Arial"
				.FontSize = 10
				' The options record is saved to the server before the file is read, so a failed
				' read or write below leaves the options saved without the file.
				.FilePath = _dmsDocMail.templatePath & "\" & System.IO.Path.GetFileName(strFilePath)
				.ApplyChanges()
				.SaveToServer()
			End With

			' Read the file and store it in a byte array
			FileUpload = System.IO.File.Open(strFilePath, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite)
			' VB array bounds are inclusive, so Length - 1 gives exactly Length bytes; an empty
			' file gives an empty array.
			Dim byteFile(FileUpload.Length - 1) As Byte

			' Read the contents of the file into the byteFile array
			FileUpload.Read(byteFile, 0, FileUpload.Length)

			' Get the filename of the Template (no path)
			strServerFileName = System.IO.Path.GetFileName(strFilePath)
			' Strip off the extra "X" character if the filepath has an XML extension
			If strServerFileName.ToUpper.EndsWith("X") Then
				strServerFileName = strServerFileName.Substring(0, strServerFileName.Length - 1)
			End If
			dms.WriteFile(_dmsDocMail.templatePath & "\" & strServerFileName, byteFile)
			If FileUpload IsNot Nothing Then FileUpload.Close()
			PopulateTemplateList()

		Catch ex As Exception
			clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _dmsDocMail.ProductName)
			LogError("frmSetupDocmail_openFileDialog_FileOk - Error: " & ex.Message)
		Finally
			If FileUpload IsNot Nothing Then FileUpload.Close()
		End Try
	End Sub

	Private Sub DmsBtnAddTemplate_Click(sender As Object, e As EventArgs) Handles DmsBtnAddTemplate.Click
		Try
			AddNewTemplate()
		Catch ex As Exception
			clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _dmsDocMail.ProductName)
		End Try
	End Sub

	Private Sub dmsDocMail_ProcessMailAsync_Completed() Handles _dmsDocMail.ProcessMailAsync_Completed
		Dim oImage As Image
		lblTestInfo.Text = ""
		Try
			' Since this is a proof only, re-enable the Test button now that we have finished
			dmsBtnTest.Enabled = True
			lblTestInfo.Text = "Test eDoc & proof completed"
			' Choose the first page of Test Doc Output and display it in the Pic area
			oImage = Image.FromFile(_proofFile)
			_proofImage = oImage
			picProof.Image = oImage
			picProof.Width = picProof.Image.Width
			picProof.Height = picProof.Image.Height

			' Scroll ranges follow the image size, e.g. a 1240 pixel high proof gives Maximum
			' 1240, and scrolling to 600 puts the picture's Top at -600.
			VScrollBar1.Maximum = picProof.Height
			HScrollBar1.Maximum = picProof.Width
			picProof.Left = 5
			picProof.Top = 5
			oImage = Nothing

			Try
				' The proof is already shown, so a failure to delete the request is ignored.
				_dmsDocMail.DeleteLastRequest()
			Catch
			End Try
		Catch ex As Exception
			lblTestInfo.Text = ex.Message
			LogError("frmSetupDocmail_dmsDocMail_ProcessMailAsync_Completed - Error: " & ex.Message)
		End Try
	End Sub

	Private Sub dmsBtnTest_Click(sender As Object, e As EventArgs) Handles dmsBtnTest.Click
		Dim strFilePath As String
		Try
			If Not lblTemplate.Text = "" Then
				' Get the Template file name
				strFilePath = _templateList(_currRow - 1)

				' Disable the Test button so that the user cannot initiate another test before the first is completed
				dmsBtnTest.Enabled = False
				TestMail(strFilePath)
			Else
				clsDmsData.DmsMsgbox("Please double-click a template in the list to select", MsgBoxStyle.Exclamation, "Navigator - Click-to-Mail Setup")
			End If

		Catch ex As Exception
			clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _dmsDocMail.ProductName)
			LogError("frmSetupDocmail_dmsBtnTest_Click - Error: " & ex.Message)
		End Try
	End Sub

	Private Sub dmsTableTemplates_RowSelected(RowNo As Integer) Handles dmsTableTemplates.RowSelected
		Try
			_currRow = RowNo
			lblTemplate.Text = System.IO.Path.GetFileName(_templateList(_currRow - 1))
		Catch ex As Exception
			clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _dmsDocMail.ProductName)
			LogError("frmSetupDocmail_dmsTableTemplates_RowSelected - Error: " & ex.Message)

		End Try
	End Sub

	Private Sub dmsDocMail_Process_Error(Message As String) Handles _dmsDocMail.Process_Error
		Try
			lblTestInfo.Text = ""
			clsDmsData.DmsMsgbox("Error: " & Message, MsgBoxStyle.Critical, "Navigator Click-to-Mail")
			dmsBtnTest.Enabled = True
		Catch ex As Exception
			clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _dmsDocMail.ProductName)
			LogError("frmSetupDocmail_dmsDocMail_Process_Error - Error: " & ex.Message)
		End Try
	End Sub

	Private Sub dmsDocMail_Process_Message(Message As String, Timestamp As DateTime) Handles _dmsDocMail.Process_Message
		Try
			' If there's a change of message from the last then update
			If _lastErr <> Message Then
				If lblTestInfo.Text.Length > 0 Then
					lblTestInfo.Text &= vbNewLine
				End If
				lblTestInfo.Text &= Message
				_lastErr = Message
			End If
		Catch ex As Exception
			clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _dmsDocMail.ProductName)
			LogError("frmSetupDocmail_dmsDocMail_Process_Message - Error: " & ex.Message)
		End Try
	End Sub
#End Region

	Private Sub dmsBtnCustomer_Click(sender As Object, e As EventArgs) Handles dmsBtnCustomer.Click
		Dim strCustNo As String

		Try
			_Assembly_JalriTo = System.Reflection.Assembly.LoadFrom(_AppExecDir & "\JalriTo.dll")

			_jalriTo = _Assembly_JalriTo.CreateInstance("JalriTo.Customer",
												True,
												System.Reflection.BindingFlags.CreateInstance,
												Nothing, Nothing, Nothing, Nothing)


			strCustNo = _jalriTo.SearchCustomer

			lblCustName.Text = _jalriTo.CustomerName.ToString

			' Run the customer's MailShot data 
			RunMailShotData(strCustNo, "")

		Catch ex As Exception
			clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _dmsDocMail.ProductName)
			LogError("frmSetupDocmail_dmsBtnCustomer_Click - Error: " & ex.Message)
		End Try
	End Sub

	Private Sub dmsBtnDocOpts_Click(sender As Object, e As EventArgs) Handles dmsBtnDocOpts.Click
		Dim newOptions As SavedDocumentOptions
		Dim docMailOptions As New DocMailParameters
		Dim frmDocOpts As New DmsDocMailOptions
		Try
			' Create the current doc's options
			newOptions = New SavedDocumentOptions(System.IO.Path.GetFileName(_templateList(_currRow - 1)))
			' Set the document options in the dlg....
			frmDocOpts.DocumentOptions = newOptions
			frmDocOpts.ShowDialog()
			' Collect back the new options
			newOptions = frmDocOpts.DocumentOptions
			' Populate the selected template's document format in the table
			dmsTableTemplates.data(_currRow, 2, 1) = docMailOptions.DocFormatString(newOptions.DocFormat)
			frmDocOpts.Dispose()
			frmDocOpts = Nothing
			docMailOptions = Nothing
		Catch ex As Exception
			clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _dmsDocMail.ProductName)
			LogError("frmSetupDocmail_dmsBtnDocOpts_Click - Error: " & ex.Message)
		End Try
	End Sub

	Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar1.Scroll
		Try
			' The negative offset moves the picture left as the bar moves right.
			picProof.Left = 0 - HScrollBar1.Value
		Catch ex As Exception
			LogError("frmSetupDocmail_HScrollBar1_Scroll - Error: " & ex.Message)
		End Try
	End Sub

	Private Sub VScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles VScrollBar1.Scroll
		Try
			picProof.Top = 0 - VScrollBar1.Value
		Catch ex As Exception
			LogError("frmSetupDocmail_VScrollBar1_Scroll - Error: " & ex.Message)
		End Try
	End Sub

	Private Sub dmsTableTemplates_MouseDown(sender As Object, e As MouseEventArgs) Handles dmsTableTemplates.MouseDown
		Try
			' Only _currRow changes here; lblTemplate updates on RowSelected or FullRowSelected,
			' and RemoveDoc relies on both agreeing.
			_currRow = dmsTableTemplates.CurrentSelectedRow
		Catch ex As Exception
			LogError("frmSetupDocmail_dmsTableTemplates_MouseDown - Error: " & ex.Message)

		End Try
	End Sub

	Private Sub dmsTableTemplates_FullRowSelected(sender As DmsTable, Rowno As Integer) Handles dmsTableTemplates.FullRowSelected
		Try
			_currRow = Rowno
			lblTemplate.Text = System.IO.Path.GetFileName(_templateList(_currRow - 1))
		Catch ex As Exception
			LogError("frmSetupDocmail_dmsTableTemplates_FullRowSelected - Error: " & ex.Message)

		End Try
	End Sub

	Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
		Try
			RemoveDoc()
		Catch ex As Exception
			LogError("frmSetupDocmail_DmsButton1_Click - Error: " & ex.Message)
		End Try
	End Sub

	Private Sub dmsBtnTopUp_Click(sender As Object, e As EventArgs) Handles dmsBtnTopUp.Click
		Try
			_dmsDocMail.TopUpAccount()
			lblBalance.Text = "Current Balance: £" & FormatNumber(_dmsDocMail.GetBalance(), 2)

		Catch ex As Exception
			LogError("frmSetupDocmail_dmsBtnTopUp_Click - Error: " & ex.Message)
		End Try
	End Sub

#End Region

End Class
