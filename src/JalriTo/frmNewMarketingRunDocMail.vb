' Drives a three-step mailshot for one address list: pick a print template and request a proof,
' get a price estimate, then submit the mailing. On load, Initiate reads the server base
' parameters into an ActionList to get the template list, fills the template table, loads the
' list's address records into _csvData and compares the account balance with the estimate. Proof
' and submission both write a CSV mailing list to the temp docs folder, then create a mailing on
' _dmsDocMailClass, add the template and the list, and start ProcessMailAsync. The completion
' event then either shows the proof image or records the order. Button enabling and the red step
' labels track which step comes next, and CheckBalanceOK reconciles them with the balance and
' estimate labels.
Imports System.IO
Imports System.Text
Imports EvlaTo.DocMailParameters

Public Class frmNewMarketingRunDocMail
    Inherits TalvoTia.frmDmsBase

#Region "Private Member Variables & Properties"
    ''' <summary>
    ''' Shared mailing object whose progress, error and completion events are handled at the end of
    ''' the class. Proofs, top-ups, balance reads and submissions all go through this instance so
    ''' that those events reach this form.
    ''' </summary>
    Private WithEvents _dmsDocMailClass As EvlaTo.Mailing
    ''' <summary>
    ''' Template paths taken from the ActionList built in Initiate. ShowTemplateInfo indexes this
    ''' with the one-based table row minus one, while ShowProof and Submit index it with
    ''' CurrentSelectedRow as it stands.
    ''' </summary>
    Private _templatesOnServer() As String
    ''' <summary>
    ''' Used only for its format-to-text lookup when filling the template table. Several methods
    ''' below declare locals of the same name, which hide this field inside them.
    ''' </summary>
    Private _dmailPars As New EvlaTo.DocMailParameters
    ''' <summary>
    ''' Holds one entry per address record of ListId, filled by GetData. Its length is the target
    ''' count shown in lblTargets and the quantity passed to PriceEstimate.
    ''' </summary>
    Private _csvData As String()
    ''' <summary>
    ''' The last result from GetEstimate, read by the breakdown link and by ConfirmSubmit for the
    ''' price, the VAT value and the VAT rate.
    ''' </summary>
    Private _lastEstimation As EvlaTo.Mailing.Estimation
    ''' <summary>
    ''' Path of the proof image being produced. A non-empty value makes the completion handler show
    ''' a proof; Submit clears it so that completion records an order instead.
    ''' </summary>
    Private _proofName As String
    ''' <summary>
    ''' The last progress message appended to lblInfo, kept so that the same message arriving twice
    ''' in a row is shown once.
    ''' </summary>
    Private _lastMsg As String
    ''' <summary>
    ''' The proof image currently shown, kept so it can be disposed when the next proof replaces it.
    ''' </summary>
    Private _shownProofImage As Image
    ''' <summary>
    ''' Set to True when a confirmed submission starts and back to False if Submit throws. The
    ''' submit click reads it to decide whether to lock estimate and submit.
    ''' </summary>
    Private _submissionStarted As Boolean
    ''' <summary>
    ''' Placeholder image from FileUtility, put back into picProof whenever a new proof, estimate or
    ''' submission begins.
    ''' </summary>
    Private _defaultImage As Image
    Private _errorTitle As String = "Navigator Click2Mail"
    Private _defaultPngFile As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempFormsDirectory, "defaultDoc.png")
    ''' <summary>
    ''' The caller must set these before the form loads. Initiate reads ListId straight away and
    ''' closes the form if it is empty, and ShowProof sends CustomerID when fetching the sample
    ''' record.
    ''' </summary>
    Public ListId, CustomerID As String
    ''' <summary>
    ''' Built from the base params string in Initiate and used as the source of the template list.
    ''' </summary>
    Private _actionList As ActionList

    Friend ConfirmSubmission As Boolean

#End Region

#Region "Form Event Handlers"

    ''' <summary>
    ''' Resets panels and buttons so that only proof and top-up start enabled, then lets Initiate do
    ''' the server work and marks step 1 in red as the current step. Any failure here is only
    ''' logged.
    ''' </summary>
    Private Sub frmNewMarketingRunDocMail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Ok we are starting
            'Disable and reset all buttons and panels
            pnlInfoBg.Visible = False

            pnlInfoBg.BackColor = Color.Lavender
            pnlInfoFG.BackColor = Color.White

            pnlDispArea.BackColor = Color.Lavender

            pnlProof.BackColor = Color.White

            pnlSides.BackColor = Color.White


            txtSides.BorderStyle = BorderStyle.None

            ' Estimate stays disabled until a proof is requested, and submit stays disabled until
            ' an estimate below the balance has been made.
            dmsBtnEstimate.Enabled = False
            dmsBtnProof.Enabled = True

            dmsBtnSubmit.Enabled = False
            dmsBtnTopUp.Enabled = True

            Initiate()

            lblStep1.ForeColor = Color.Red
            lblStep2.ForeColor = Color.DarkBlue
            lblStep3.ForeColor = Color.DarkBlue
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.frmNewMarketingRunDocMail_Load - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' The image's left edge is set to 5 minus the scroll value. A value of 0 leaves a 5-pixel
    ''' margin, and a value of 120 puts the edge at -115, sliding the image left. The maximum is set
    ''' to the picture box width when a proof arrives.
    ''' </summary>
    Private Sub HScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        Try
            'Move the image
            picProof.Left = 0 - Me.HScrollBar1.Value + 5
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.HScrollBar1_Scroll - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Applies the same 5-pixel offset as the horizontal bar, this time to Top.
    ''' </summary>
    Private Sub VScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles VScrollBar1.Scroll
        Try
            'Move the image
            picProof.Top = 0 - Me.VScrollBar1.Value + 5
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.VScrollBar1_Scroll - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Table rows are one-based here, so row 1 maps to templatesOnServer(0). The label gets the
    ''' entry as the mailing object returns it, without trimming it to a file name.
    ''' </summary>
    Private Sub dmsTblTemplates_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dmsTblTemplates.MouseDown
        Try
            Dim RowNo As Integer

            RowNo = dmsTblTemplates.CurrentSelectedRow
            lblTemplate.Text = _dmsDocMailClass.templatesOnServer(RowNo - 1)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.dmsTblTemplates_MouseDown - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Requests a proof for the selected template; the image only appears later, in the
    ''' ProcessMailAsync completion handler. The file name is the current time as an OLE Automation
    ''' date number plus .png, so successive proofs get different files.
    ''' </summary>
    Private Sub dmsBtnProof_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnProof.Click
        Try

            dms.PleaseWait("Submitting details and requesting proof")
            If _defaultImage IsNot Nothing Then
                picProof.Image = _defaultImage
            End If

            Dim FileName As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, String.Format("{0}.png", Date.Now.ToOADate))
            'Set the control status
            dmsBtnProof.Enabled = False
            ' The estimate is reset to 0.00 and submit is disabled, which forces a fresh estimate
            ' after every proof, because the click handlers never enable submit while the estimate
            ' reads 0.00.
            dmsBtnEstimate.Enabled = True
            dmsBtnSubmit.Enabled = False
            dmsBtnTopUp.Enabled = True
            lblEstimate.Text = "0.00"

            lblWarning.Visible = False

            'Ok get a proof
            ShowProof(FileName)

            'Set the required steps - 2 and 3
            lblStep2.ForeColor = Color.Red
            lblStep1.ForeColor = Color.DarkBlue
            lblStep3.ForeColor = Color.DarkBlue

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.dmsBtnProof_Click - Error: " & ex.Message)
            'Step 1 
            lblStep1.ForeColor = Color.Red
            'step 2 and 3
            lblStep2.ForeColor = Color.DarkBlue
            lblStep3.ForeColor = Color.DarkBlue

            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _errorTitle)
        End Try
    End Sub


    ''' <summary>
    ''' Prices the selected template and enables submit only when the balance is strictly greater
    ''' than a non-zero estimate. With balance 25.00 and estimate 18.40, submit is enabled; with
    ''' 18.40 against 18.40, it is disabled and the balance turns red. If GetEstimate fails, the
    ''' labels keep their previous values.
    ''' </summary>
    Private Sub dmsBtnEstimate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnEstimate.Click
        Try
            If _defaultImage IsNot Nothing Then
                picProof.Image = _defaultImage
            End If
            dms.PleaseWait("Requesting price estimate")
            GetEstimate()
            ' Clearing the wait message has its own Try, so a failure there does not skip the
            ' balance checks below.
            Try
                dms.PleaseWaitClear()
            Catch
            End Try
            'Balance is sufficient
            If Double.Parse(lblBalance.Text) > Double.Parse(lblEstimate.Text) Then
                ' A 0.00 estimate leaves the submit button as it was, even when the balance is
                ' larger.
                If lblEstimate.Text <> "0.00" Then
                    lblBalance.ForeColor = Color.DarkBlue
                    dmsBtnSubmit.Enabled = True
                End If
            Else
                lblBalance.ForeColor = Color.Red
                dmsBtnSubmit.Enabled = False
            End If

            CheckBalanceOK()

            'Update the info labels
            lblStep2.ForeColor = Color.DarkBlue
            lblStep1.ForeColor = Color.DarkBlue
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.dmsBtnEstimate_Click - Error: " & ex.Message)
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _errorTitle)
        End Try
    End Sub


    ''' <summary>
    ''' ProcessMail asks for confirmation and starts the submission. Estimate and submit are locked,
    ''' and proof re-enabled, only when it reports a start. The flag means the asynchronous send
    ''' began, not that it finished.
    ''' </summary>
    Private Sub dmsBtnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnSubmit.Click
        Try

            dms.PleaseWait("Submitting details for processing")
            If _defaultImage IsNot Nothing Then
                picProof.Image = _defaultImage
            End If

            Call ProcessMail()
            If _submissionStarted Then
                dmsBtnSubmit.Enabled = False
                dmsBtnEstimate.Enabled = False
                dmsBtnProof.Enabled = True
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.dmsBtnSubmit_Click - Error: " & ex.Message)
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _errorTitle)
        End Try
    End Sub

    ''' <summary>
    ''' The account is topped up only when the mailing object reports the "TopUp" payment method. In
    ''' either case the balance is then compared with the estimate, using the same rule as the
    ''' estimate click.
    ''' </summary>
    Private Sub dmsBtnTopUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnTopUp.Click
        Try
            'TopUp via docmail if that is the preferred method
            If _dmsDocMailClass IsNot Nothing Then
                If _dmsDocMailClass.paymentMethod = "TopUp" Then
                    Call DocmailTopUp()
                End If
            End If

            'Balance is sufficient
            If Double.Parse(lblBalance.Text) > Double.Parse(lblEstimate.Text) Then
                If lblEstimate.Text <> "0.00" Then
                    lblBalance.ForeColor = Color.DarkBlue
                    dmsBtnSubmit.Enabled = True
                End If
            Else
                lblBalance.ForeColor = Color.Red
                dmsBtnSubmit.Enabled = False
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.dmsBtnTopUp_Click - Error: " & ex.Message)
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _errorTitle)
        End Try
    End Sub


    ''' <summary>
    ''' chkStd and chkFirst work as a pair where exactly one stays ticked: ticking one clears the
    ''' other. Unticking chkStd while chkFirst is clear ticks chkStd again, so standard is the
    ''' fallback.
    ''' </summary>
    Private Sub chkStd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStd.CheckedChanged
        Try
            If chkStd.Checked Then
                chkFirst.Checked = False
            End If

            If Not chkFirst.Checked And Not chkStd.Checked Then
                chkStd.Checked = True
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.chkStd_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Ticking chkFirst clears chkStd. The chkStd change handler then runs and, because chkFirst is
    ''' ticked, leaves both boxes as they are.
    ''' </summary>
    Private Sub chkFirst_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFirst.CheckedChanged
        Try
            If chkFirst.Checked Then
                chkStd.Checked = False
            End If

            If Not chkFirst.Checked And Not chkStd.Checked Then
                chkStd.Checked = True
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.chkFirst_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the breakdown of the last estimate again. When no estimate has been made yet, the
    ''' click does nothing.
    ''' </summary>
    Private Sub lnkEstInfo_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEstInfo.LinkClicked
        Try
            If _lastEstimation IsNot Nothing Then

                'Reset the info label text
                lblInfo.Text = "Price Estimate Breakdown:" & vbCrLf
                lblInfo.Text &= "--------------------------------" & vbCrLf & vbCrLf
                lblInfo.Text &= "Price Excluding VAT : " & ChrW(163) & FormatNumber(_lastEstimation.PriceExVAT, 2) & vbCrLf
                lblInfo.Text &= "VAT Value           : " & ChrW(163) & FormatNumber(_lastEstimation.VATValue, 2) & vbCrLf
                lblInfo.Text &= "Total Including VAT : " & ChrW(163) & FormatNumber(_lastEstimation.PrinceIncVAT, 2) & vbCrLf
                lblInfo.Text &= "--------------------------------"

                pnlInfoBg.Visible = True
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.lnkEstInfo_LinkClicked - Error: " & ex.Message)
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, _dmsDocMailClass.ProductName)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the saved settings of the selected template and marks step 1 as current again.
    ''' </summary>
    Private Sub dmsTblTemplates_RowSelected(ByVal RowNo As Integer) Handles dmsTblTemplates.RowSelected
        Try
            Call ShowTemplateInfo(RowNo)

            lblStep1.ForeColor = Color.Red
            lblStep2.ForeColor = Color.DarkBlue
            lblStep3.ForeColor = Color.DarkBlue

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.dmsTblTemplates_RowSelected - Error: " & ex.Message)
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, _dmsDocMailClass.ProductName)
        End Try
    End Sub

    ''' <summary>
    ''' Behaves like a row selection: shows the template settings and marks step 1 as current.
    ''' </summary>
    Private Sub dmsTblTemplates_RowClick(ByVal RowNo As Integer) Handles dmsTblTemplates.RowClick
        Try
            'Set the label info text
            Call ShowTemplateInfo(RowNo)

            lblStep1.ForeColor = Color.Red
            lblStep2.ForeColor = Color.DarkBlue
            lblStep3.ForeColor = Color.DarkBlue

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.dmsTblTemplates_RowClick - Error: " & ex.Message)
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, _dmsDocMailClass.ProductName)
        End Try
    End Sub

    ''' <summary>
    ''' A full-row selection also resets the buttons and sets the estimate back to 0.00, so an
    ''' estimate made for another template cannot leave submit enabled.
    ''' </summary>
    Private Sub dmsTblTemplates_FullRowSelected(ByVal sender As DorleVo.DmsTable, ByVal Rowno As Integer) Handles dmsTblTemplates.FullRowSelected
        Try
            'Set the label info text
            Call ShowTemplateInfo(Rowno)

            'Enable the button
            dmsBtnEstimate.Enabled = False
            dmsBtnProof.Enabled = True

            dmsBtnSubmit.Enabled = False
            dmsBtnTopUp.Enabled = True
            lblEstimate.Text = "0.00"
            ' With the estimate at 0.00, CheckBalanceOK marks step 3, so step 1 is set red again
            ' straight afterwards.
            CheckBalanceOK()

            lblStep1.ForeColor = Color.Red
            lblStep2.ForeColor = Color.DarkBlue
            lblStep3.ForeColor = Color.DarkBlue
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.dmsTblTemplates_FullRowSelected - Error: " & ex.Message)
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, _dmsDocMailClass.ProductName)
        End Try
    End Sub

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Loads everything the form needs, in this order: placeholder image, base params and template
    ''' list, the mailing object, template formats, table rows, address records, and finally a new
    ''' mailing with the balance and target labels. It closes the form when ListId is empty or no
    ''' templates exist. The Finally clears the wait message on every path.
    ''' </summary>
    Private Sub Initiate()
        Try
            Dim Formats() As String
            Dim iIndex As Integer = 0
            Dim TemplateName As String

            Dim _fileUtility As New EvlaTo.FileUtility

            _defaultImage = _fileUtility.GetDummyImage

            If _defaultImage IsNot Nothing Then
                picProof.Image = _defaultImage
            End If

            'Get the base params
            If ListId.Length = 0 Then
                ' Without an address list there is nothing to mail, so the form closes before any
                ' server call is made.
                DorleVo.clsDmsData.DmsMsgbox("There are currently no address details attached to this mailshot", MsgBoxStyle.Information, _errorTitle)
                Me.Close()
                Exit Sub
            End If

            With dms
                ' The branch and company numbers go into fields 1 and 2 of the MimetoPars record,
                ' which is the input to the server program below.
                .data("MimetoPars", 1, 0, 0) = dmsuser.BranchNo
                .data("MimetoPars", 2, 0, 0) = dmsuser.CompanyNo

                'Call for the params record - do not use GetRecord as it returns only string values
                .CreateRecordOnly("stmpars")

                ' The result is read whole as a string through StringVal and parsed by ActionList,
                ' which supplies the available templates.
                .record("stmpars") = .CallProg("WIN.MIMETO.GET.BASE.PARAMS", .record("MimetoPars"))
                Dim stippars As String = .record("stmpars").StringVal
                _actionList = New ActionList(stippars)
                _templatesOnServer = _actionList.AvailableCtmPrintTemplates
            End With

            'Initialize the docMail class
            _dmsDocMailClass = New EvlaTo.Mailing
            If _dmsDocMailClass Is Nothing Then
                DorleVo.clsDmsData.DmsMsgbox("Unable to access the MailaDoc interface, please contact Navigator Support", MsgBoxStyle.Critical, "Navigator MailaDoc")
                Me.Close()
            End If

            'Set the form pleaseWait message
            dms.PleaseWait("Retrieving " & _dmsDocMailClass.ProductName & " settings")
            'Get all the templates
            Formats = _dmsDocMailClass.TemplateFormatsOnLoad

            ' A missing template list and an empty one end the same way: the wait message is
            ' cleared, the user is told to create a template, and the form closes.
            If _templatesOnServer Is Nothing Then
                Try
                    dms.PleaseWaitClear()
                Catch
                End Try
                DorleVo.clsDmsData.DmsMsgbox("There are no templates defined. Please use the SetUp option to create a new template definition", MsgBoxStyle.Exclamation, _dmsDocMailClass.ProductName)
                Me.Close()
            ElseIf _templatesOnServer.Length < 1 Then
                Try
                    dms.PleaseWaitClear()
                Catch
                End Try
                DorleVo.clsDmsData.DmsMsgbox("There are no templates defined. Please use the SetUp option to create a new template definition", MsgBoxStyle.Exclamation, _dmsDocMailClass.ProductName)
                Me.Close()
            End If

            'Set the template datasource on the form
            With dmsTblTemplates
                ' The table has two columns: each template's file name and its document format
                ' text.
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "Name"
                .ColHeaderDesc(2) = "Format"

                For Each aTemplate As String In _templatesOnServer
                    TemplateName = System.IO.Path.GetFileName(aTemplate)

                    ' iIndex counts every non-Nothing entry, empty ones included, and picks the
                    ' Formats entry at that position. With entries a, "", b, the two rows added
                    ' use Formats(0) and Formats(2).
                    If Not aTemplate Is Nothing Then
                        If aTemplate.Length > 0 Then
                            .AddRow(New String() {TemplateName, _dmailPars.DocFormatString(CInt(Formats(iIndex)))}, False, False)
                        End If
                        iIndex += 1
                    End If

                Next
            End With

            'Get the CSV file
            Call GetData("")


            ' The balance, first template and target count are shown only when a new mailing has
            ' been created. _csvData.Length is the number of address records fetched by GetData.
            If SetupNewMailing() Then
                lblBalance.Text = FormatNumber(_dmsDocMailClass.GetBalance.ToString, 2)
                lblTemplate.Text = System.IO.Path.GetFileName(_dmsDocMailClass.templatesOnServer(0))
                lblTargets.Text = _csvData.Length.ToString
            End If

            ' Compares the balance with the still-empty estimate to set the warning and the step
            ' colours.
            CheckBalanceOK()

            dms.PleaseWaitClear()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.Initiate - Error: " & ex.Message)
        Finally
            dms.PleaseWaitClear()
        End Try

    End Sub

    ''' <summary>
    ''' Fetches the records for ListId through the shared mailing object and stores them in
    ''' _csvData. On failure it only logs, and _csvData keeps its previous value, which is Nothing
    ''' on the first call.
    ''' </summary>
    Private Sub GetData(ByVal StringTemplateName As String)
        Try
            Dim vData() As String
            vData = _dmsDocMailClass.RunMailShotData("", ListId, False, "", "", StringTemplateName)
            _csvData = vData

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.GetData - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Creates a live mailing with fixed options (full-name addressing, standard delivery, invoice
    ''' payment, envelope as required), named from ListId. Initiate fills the balance and target
    ''' labels only when this returns True, and any exception returns False.
    ''' </summary>
    Private Function SetupNewMailing() As Boolean
        Try
            Dim pars As New EvlaTo.MailingOptions
            pars.ServiceMode = EvlaTo.DocMailParameters.ServiceMode.Live
            pars.AddressNameFormat = EvlaTo.DocMailParameters.AddressNameFormats.FullName
            pars.AddressNamePrefix = ""
            pars.DeliverToMe = False
            pars.DeliveryType = EvlaTo.DocMailParameters.DeliveryTypes.Standard
            pars.DespatchASAP = False
            pars.DiscountCode = ""
            pars.MinEnvelopeSize = EvlaTo.DocMailParameters.EnvelopeSizes.AsRequired
            pars.PaymentMethod = EvlaTo.DocMailParameters.PaymentMethods.Invoice
            Return _dmsDocMailClass.CreateNew(pars, ListId & "Navigator.DocuMail", "Marketing Mailshot List " & ListId)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.SetupNewMailing - Error: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds a one-record proof. A fresh Mailing fetches a sample record for CustomerID, the saved
    ''' template options are copied onto both the template and the mailing options, a single-row CSV
    ''' is written, and the shared mailing is created, given the template and the list, and
    ''' processed with FileName as the proof output. CreateNew, AddTemplate and AddMailingList must
    ''' each succeed before the next runs; otherwise ProcessMailAsync is not called.
    ''' </summary>
    Private Sub ShowProof(ByVal FileName As String)
        Try
            Dim _dmc As New EvlaTo.Mailing
            Dim _dmailPars As New EvlaTo.MailingOptions
            ' The template path is picked using CurrentSelectedRow as the index, and the saved
            ' options are looked up by the template's Filename.
            Dim CurrentTemplate As New EvlaTo.Template(_templatesOnServer(dmsTblTemplates.CurrentSelectedRow), True)
            Dim _docOptions As New EvlaTo.SavedDocumentOptions(CurrentTemplate.Filename)
            Dim DeliveryType As EvlaTo.DocMailParameters.DeliveryTypes = EvlaTo.DocMailParameters.DeliveryTypes.Standard

            Dim csvFile() As String

            Dim user As New DmsObjects.User(False)

            lblInfo.Text = "Creating proof file..."

            pnlInfoBg.Visible = True

            'Get the delivery type
            If Me.chkStd.Checked = False Then DeliveryType = EvlaTo.DocMailParameters.DeliveryTypes.First

            ' The server-saved options are read first, because the blocks below copy them onto the
            ' template and the mailing options.
            With _docOptions
                .ReadFromServer()
            End With

            With _dmailPars
                'Hard code for this release - parameters will need to be passed in
                .ServiceMode = EvlaTo.DocMailParameters.ServiceMode.Live
                .AddressNameFormat = EvlaTo.DocMailParameters.AddressNameFormats.FullName
                .AddressNamePrefix = ""
                .DeliverToMe = False
                .DeliveryType = DeliveryType
                .DespatchASAP = False
                .DiscountCode = ""
                .MinEnvelopeSize = EvlaTo.DocMailParameters.EnvelopeSizes.AsRequired
                .PaymentMethod = EvlaTo.DocMailParameters.PaymentMethods.Invoice
            End With

            'Create a sample CSV file to submit
            With CurrentTemplate
                .AddressFont = _docOptions.FontCode
                .AddressFontSize = _docOptions.FontSize
                .docFormat = _docOptions.DocFormat
                .EncryptionPassword = _docOptions.EncryptionPassword
                .Format = _docOptions.TemplateFormat
                .IncludeAddressPanel = True
                .IsColour = _docOptions.isColour
                .IsDuplex = _docOptions.isDuplex
                .ProtectionPassword = _docOptions.ProtectionPassword
                ' The mailing options mirror the template: monochrome is the inverse of colour,
                ' and the font code number is looked up from the font name through FontCodeNo.
                _dmailPars.Duplex = .IsDuplex
                _dmailPars.Monochrome = Not .IsColour
                _dmailPars.DocumentFormat = .docFormat
                _dmailPars.FontCode = .FontCodeNo(.AddressFont)
                _dmailPars.FontSize = .AddressFontSize
            End With

            ' Fetches in sample mode for CustomerID. Only csvFile(0) is used below; it is split on
            ' the VM value and handed to BuildSampleCsvFile as one set of fields.
            csvFile = _dmc.RunMailShotData(CustomerID, "", True, user.StaffNo, dmsuser.StaffName, CurrentTemplate.Name)

            Dim fileName2 As String = "NavigatorDocmailSampleMailList.csv"
            Dim outputFile As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, fileName2)

            ' FileMode.Create truncates any earlier sample file of the same fixed name, and the
            ' Finally closes the writer even when building the CSV throws.
            Dim sw As TextWriter = New StreamWriter(New FileStream(outputFile,
                                  FileMode.Create,
                                  FileAccess.Write))
            Try
                sw.Write(BuildSampleCsvFile(csvFile(0).Split(DorleVo.clsDmsData.VM), user))

                sw.Flush()
            Finally
                sw.Close()
            End Try
            sw = Nothing


            ' The list is read as CSV with a header row, which matches the header line
            ' BuildSampleCsvFile writes first.
            Dim list As New EvlaTo.MailingList(outputFile, EvlaTo.DocMailParameters.MailingListFormats.csv, False) With {.HasHeaders = True}
            Dim name As String = "Navigator.Mailshot_" & dmsuser.StaffName
            Dim description As String = "DocMail submission listID=" & ListId

            'Add in the tempate and the mailing list
            With _dmsDocMailClass
                If .CreateNew(_dmailPars, name, description) Then
                    If .AddTemplate(CurrentTemplate, 1) Then
                        If .AddMailingList(list) Then
                            ' _proofName is set before processing starts so the completion handler
                            ' sees a non-empty name and shows the image instead of recording an
                            ' order.
                            _proofName = FileName
                            Call .ProcessMailAsync(FileName, False, True, 0, False)
                        End If
                    End If
                End If
            End With
            dms.PleaseWaitClear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.ShowProof - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Turns every record into one CSV row under a 17-column header. Each record is split on the VM
    ''' value and its fields are mapped by position: 1 to 5 give Address1 to Address5, 0 gives
    ''' Fullname, 51 and 52 give FirstName and Surname, and 7 to 9 give the vehicle columns.
    ''' StaffName and StaffEmail come from User. A record with fewer than 53 fields throws, and the
    ''' whole result is then Nothing.
    ''' </summary>
    Private Function BuildDocmailCsvFile(ByVal Incoming() As String, ByVal User As DmsObjects.User) As String
        Try
            'Required fields
            Dim Header1 As String = "Address1,Address2,Address3,Address4,Address5,Fullname,FirstName,Surname"
            'The vehicle fields
            Dim Header2 As String = "VehicleReg,VehicleMake,VehicleModel"
            'The branch and staff fields
            Dim Header3 As String = "BranchName,StaffTitle,StaffName,StaffJobTitle,StaffTelephone,StaffEmail"

            Dim TempString As String
            Dim ReturnString As StringBuilder = New StringBuilder

            'Show user message
            lblInfo.Text &= vbCrLf & "Building address data..."
            For Each sData As String In Incoming
                Dim vData() As String = sData.Split(DorleVo.clsDmsData.VM)

                TempString = CsvField(vData(1)) & "," & CsvField(vData(2)) & "," & CsvField(vData(3)) & "," & CsvField(vData(4)) & "," & CsvField(vData(5))
                TempString &= "," & CsvField(vData(0)) & "," & CsvField(vData(51)) & "," & CsvField(vData(52)) & "," & CsvField(vData(7)) & "," & CsvField(vData(8)) & "," & CsvField(vData(9))
                ' The first ",,," leaves BranchName and StaffTitle empty before StaffName, and the
                ' second leaves StaffJobTitle and StaffTelephone empty before the email, giving 17
                ' fields to match the header.
                TempString &= ",,," & CsvField(User.StaffName) & ",,," & CsvField(User.Email)

                'Append if not first time
                If ReturnString.Length > 0 Then ReturnString.Append(vbCrLf)
                ' Rows are joined with vbCrLf and have no trailing line break. An empty Incoming
                ' gives only the header line and its line break.
                ReturnString.Append(TempString)
            Next

            Return Header1 & "," & Header2 & "," & Header3 & vbCrLf & ReturnString.ToString

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.BuildDocmailCsvFile - Error: " & ex.Message)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Uses the same column mapping as BuildDocmailCsvFile, but for a single record that is already
    ''' split into fields, so the result is the header plus one row.
    ''' </summary>
    Private Function BuildSampleCsvFile(ByVal incoming() As String, ByVal User As DmsObjects.User) As String

        Try
            'Required fields
            Dim Header1 As String = "Address1,Address2,Address3,Address4,Address5,Fullname,FirstName,Surname"
            'The vehicle fields
            Dim Header2 As String = "VehicleReg,VehicleMake,VehicleModel"
            'The branch and staff fields
            Dim Header3 As String = "BranchName,StaffTitle,StaffName,StaffJobTitle,StaffTelephone,StaffEmail"
            Dim TempString As String

            TempString = CsvField(incoming(1)) & "," & CsvField(incoming(2)) & "," & CsvField(incoming(3)) & "," & CsvField(incoming(4)) & "," & CsvField(incoming(5))
            TempString &= "," & CsvField(incoming(0)) & "," & CsvField(incoming(51)) & "," & CsvField(incoming(52)) & "," & CsvField(incoming(7)) & "," & CsvField(incoming(8)) & "," & CsvField(incoming(9))
            TempString &= ",,," & CsvField(User.StaffName) & ",,," & CsvField(User.Email)

            Return Header1 & "," & Header2 & "," & Header3 & vbCrLf & TempString


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.BuildSampleCsvFile - Error: " & ex.Message)
            Return Nothing
        End Try

    End Function


    ''' <summary>
    ''' Resets _submissionStarted, then lets ConfirmSubmit re-estimate and ask the user. Only a
    ''' confirmation starts Submit; a refusal clears and hides the info panel. The caller reads
    ''' _submissionStarted afterwards to decide whether to lock the buttons.
    ''' </summary>
    Private Sub ProcessMail()
        Try

            'Message first
            lblInfo.Text = "Preparing to submit this mailshot..."

            If _defaultImage IsNot Nothing Then
                picProof.Image = _defaultImage
            End If

            pnlInfoBg.Visible = True

            _submissionStarted = False
            If ConfirmSubmit() Then
                lblInfo.Text = "Submitting mailshot..."
                _submissionStarted = True
                Call Submit()
            Else
                lblInfo.Text = ""
                pnlInfoBg.Visible = False
            End If


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.ProcessMail - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Prepares the run the same way as ShowProof, but for the whole of ListId. All records are
    ''' fetched, written through BuildDocmailCsvFile to a time-named CSV, and the shared mailing is
    ''' created, given the template and the list, and processed with no proof file. On any exception
    ''' _submissionStarted goes back to False, so the submit click leaves the buttons unlocked.
    ''' </summary>
    Private Sub Submit()
        Try
            Dim _dmc As New EvlaTo.Mailing
            Dim _dmailPars As New EvlaTo.MailingOptions
            Dim CurrentTemplate As New EvlaTo.Template(_templatesOnServer(dmsTblTemplates.CurrentSelectedRow), True)
            Dim _docOptions As New EvlaTo.SavedDocumentOptions(CurrentTemplate.Filename)
            Dim DeliveryType As EvlaTo.DocMailParameters.DeliveryTypes = EvlaTo.DocMailParameters.DeliveryTypes.Standard

            Dim csvFile() As String

            Dim user As New DmsObjects.User(False)

            'Get the delivery type
            If Me.chkStd.Checked = False Then DeliveryType = EvlaTo.DocMailParameters.DeliveryTypes.First

            With _docOptions
                .ReadFromServer()
            End With

            With _dmailPars
                'Hard code for this release - parameters will need to be passed in
                .ServiceMode = EvlaTo.DocMailParameters.ServiceMode.Live
                .AddressNameFormat = EvlaTo.DocMailParameters.AddressNameFormats.FullName
                .AddressNamePrefix = ""
                .DeliverToMe = False
                .DeliveryType = DeliveryType
                .DespatchASAP = False
                .DiscountCode = ""
                .MinEnvelopeSize = EvlaTo.DocMailParameters.EnvelopeSizes.AsRequired
                .PaymentMethod = EvlaTo.DocMailParameters.PaymentMethods.Invoice
            End With

            'Select the template
            With CurrentTemplate
                .AddressFont = _docOptions.FontCode
                .AddressFontSize = _docOptions.FontSize
                .docFormat = _docOptions.DocFormat
                .EncryptionPassword = _docOptions.EncryptionPassword
                .Format = _docOptions.TemplateFormat
                .IncludeAddressPanel = True
                .IsColour = _docOptions.isColour
                .IsDuplex = _docOptions.isDuplex
                .ProtectionPassword = _docOptions.ProtectionPassword
                _dmailPars.Duplex = .IsDuplex
                _dmailPars.Monochrome = Not .IsColour
                _dmailPars.DocumentFormat = .docFormat
                _dmailPars.FontCode = .FontCodeNo(.AddressFont)
                _dmailPars.FontSize = .AddressFontSize
            End With

            ' Unlike ShowProof, the records come from ListId with sample mode off, so every
            ' address in the list is included.
            csvFile = _dmc.RunMailShotData("", ListId, False, user.StaffNo, dmsuser.StaffName, CurrentTemplate.Name)

            'Add in the mailing list

            Dim fileName As String = DateTime.Now.ToOADate() & ".csv"
            ' The file name is the current time as an OLE Automation date number, so each
            ' submission writes its own CSV in the temp docs folder.
            Dim outputFile As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, fileName)

            Dim sw As StreamWriter = New StreamWriter(New FileStream(outputFile,
                                  FileMode.OpenOrCreate,
                                  FileAccess.Write))

            sw.Write(BuildDocmailCsvFile(csvFile, user))

            sw.Flush()
            sw.Close()


            Dim list As New EvlaTo.MailingList(outputFile, EvlaTo.DocMailParameters.MailingListFormats.csv, False) With {.HasHeaders = True}

            ' The mailing name runs the day, month and year numbers together without padding or
            ' separators, followed by ListId and the staff name.
            Dim name As String = "Navigator-DocuMail." & DateTime.Now.Day & DateTime.Now.Month & DateTime.Now.Year & "." & ListId & dmsuser.StaffName
            Dim description As String = "Mailshot data from user " & dmsuser.StaffName

            'Add in the tempate and the mailing list
            With _dmsDocMailClass
                If .CreateNew(_dmailPars, name, description) Then
                    lblInfo.Text &= vbCrLf & vbCrLf & "Submitting template..."
                    If .AddTemplate(CurrentTemplate, 1) Then
                        If .AddMailingList(list) Then
                            lblInfo.Text &= vbCrLf & "Awaiting response from Navigator DocuMail service..."
                            ' Clearing _proofName routes the completion event to recording the
                            ' order rather than showing a proof.
                            _proofName = ""
                            ' Passes an empty file name and the opposite boolean settings from the
                            ' proof call. The form does not wait here; results arrive through the
                            ' event handlers below.
                            Call .ProcessMailAsync("", True, False, 0, True)
                        End If
                    End If
                End If
            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.Submit - Error: " & ex.Message)
            _submissionStarted = False
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _errorTitle)
        End Try
    End Sub


    ''' <summary>
    ''' Prices the selected template for all loaded records, after refreshing lblTemplate from
    ''' column 1 of table row CurrentSelectedRow + 1. The sides count comes from txtSides and the
    ''' delivery word from chkStd. A non-numeric sides value throws at Integer.Parse and is only
    ''' logged, which leaves the previous estimate in place.
    ''' </summary>
    Private Sub GetEstimate()

        Try
            Dim selectedSides As String = "Standard"
            'Get the number of sides
            Dim NoSides As Integer
            Dim Estimation As EvlaTo.Mailing.Estimation


            Cursor.Current = Cursors.WaitCursor

            'Get the estimate
            lblTemplate.Text = dmsTblTemplates.data(Me.dmsTblTemplates.CurrentSelectedRow + 1, 1, 1).ToString

            If Not chkStd.Checked Then selectedSides = "First"

            NoSides = Integer.Parse(txtSides.Text)
            ' PriceEstimate receives the record count (for example 250 addresses), the raw
            ' CurrentSelectedRow as the template index, the sides count and "Standard" or "First".
            Estimation = _dmsDocMailClass.PriceEstimate(_csvData.Length, Me.dmsTblTemplates.CurrentSelectedRow, NoSides, selectedSides)

            ' FormatNumber gives two decimals, so 18.4 becomes 18.40 and a zero price reads
            ' exactly "0.00", the value the other checks treat as no estimate.
            lblEstimate.Text = FormatNumber(Estimation.PrinceIncVAT, 2)

            _lastEstimation = Estimation

            Cursor.Current = Cursors.Default


            If Estimation IsNot Nothing Then

                'Reset the info label text
                lblInfo.Text = "Price Estimate Breakdown:" & vbCrLf
                lblInfo.Text &= "--------------------------------" & vbCrLf & vbCrLf
                lblInfo.Text &= "Price Excluding VAT : " & ChrW(163) & FormatNumber(Estimation.PriceExVAT, 2) & vbCrLf
                lblInfo.Text &= "VAT Value           : " & ChrW(163) & FormatNumber(Estimation.VATValue, 2) & vbCrLf
                lblInfo.Text &= "Total Including VAT : " & ChrW(163) & FormatNumber(Estimation.PrinceIncVAT, 2) & vbCrLf
                lblInfo.Text &= "--------------------------------"

                pnlInfoBg.Visible = True
            End If

            ' Re-evaluates the warning and the step colours against the new estimate.
            CheckBalanceOK()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.GetEstimate - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' rowno is one-based, so row 1 reads _templatesOnServer(0). Reads the template's saved options
    ''' by file name and lists the formats, font, size and flags in lblInfo. A row out of range, or
    ''' any other failure, is only logged.
    ''' </summary>
    Private Sub ShowTemplateInfo(ByVal rowno As Integer)
        Try
            Dim TemplateName As String = _templatesOnServer(rowno - 1)
            Dim _options As EvlaTo.SavedDocumentOptions
            Dim _dmailPars As New EvlaTo.DocMailParameters
            Dim LocalIsColour As String = "True"
            Dim LocalIsDuplex As String = "True"
            Dim LocalIsProtected As String = "False"
            Dim LocalIsEncrypted As String = "False"

            'Create a new template and load in the selected template options
            _options = New EvlaTo.SavedDocumentOptions(System.IO.Path.GetFileName(TemplateName))

            'Set the control dynamic options
            With _options
                .ReadFromServer()
                ' Colour and duplex start as True and the two password flags as False. Each is
                ' changed only when the server options say otherwise; a non-empty password counts
                ' as encrypted or protected.
                If Not .isColour Then LocalIsColour = "False"
                If Not .isDuplex Then LocalIsDuplex = "False"
                If .EncryptionPassword.Length > 0 Then LocalIsEncrypted = "True"
                If .ProtectionPassword.Length > 0 Then LocalIsProtected = "True"
            End With

            'Set the label info text
            lblInfo.Text = "Template settings for " & TemplateName & vbCrLf & vbCrLf
            lblInfo.Text &= "Document Format            : " & _dmailPars.DocFormatString(_options.DocFormat) & vbCrLf
            lblInfo.Text &= "Template Format            : " & _dmailPars.TemplateFormatString(_options.TemplateFormat) & vbCrLf
            lblInfo.Text &= "Name and Address Font      : " & _options.FontCode & vbCrLf
            lblInfo.Text &= "Name and Address Font Size : " & _options.FontSize & vbCrLf

            lblInfo.Text &= "Is Encrypted               : " & LocalIsEncrypted & vbCrLf
            lblInfo.Text &= "Is Protected               : " & LocalIsProtected & vbCrLf

            lblInfo.Text &= "Is Colour                  : " & LocalIsColour & vbCrLf
            lblInfo.Text &= "Is Duplex                  : " & LocalIsDuplex & vbCrLf

            pnlInfoBg.Visible = True

            'Set the template label
            lblTemplate.Text = System.IO.Path.GetFileName(TemplateName)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.ShowTemplateInfo - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sets the warning and step colours from the two labels. A balance strictly above the estimate
    ''' hides the warning and makes step 3 current. Otherwise, a non-zero estimate shows the warning
    ''' and leaves the colours alone, while a 0.00 estimate hides the warning and marks step 3. For
    ''' example, balance 5.00 against 7.20 shows the warning. The submit button is never touched
    ''' here.
    ''' </summary>
    Private Sub CheckBalanceOK()
        Try
            'Determine what to show
            If Double.Parse(lblBalance.Text) > Double.Parse(lblEstimate.Text) Then
                lblWarning.Visible = False
                lblStep3.ForeColor = Color.Red

                lblStep2.ForeColor = Color.DarkBlue
                lblStep1.ForeColor = Color.DarkBlue
            Else
                If Not lblEstimate.Text = "0.00" Then
                    lblWarning.Visible = True
                Else
                    lblWarning.Visible = False
                    lblStep3.ForeColor = Color.Red
                    lblStep2.ForeColor = Color.DarkBlue
                    lblStep1.ForeColor = Color.DarkBlue
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.CheckBalanceOK - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Re-runs GetEstimate so the figures are current, then refuses when the balance is below the
    ''' VAT-inclusive price; otherwise it shows a summary for the user to confirm. A balance equal
    ''' to the price, such as 18.40 against 18.40, reaches the dialog. Any exception, including a
    ''' missing _lastEstimation, returns False.
    ''' </summary>
    Private Function ConfirmSubmit() As Boolean
        Try


            Dim vsDeliveryType As String = "standard"
            Dim _text As String


            lblInfo.Text &= vbCrLf & "Checking details..."

            GetEstimate()

            ' The delivery wording in the message follows the same chkStd choice that GetEstimate
            ' used.
            If Not chkStd.Checked Then vsDeliveryType = "first class"

            _text = "Please confirm the following details prior to submitting this mailshot for processing." & vbCrLf & vbCrLf
            _text &= "Using mail template " & lblTemplate.Text & " for " & lblTargets.Text & " address(es) via " & vsDeliveryType & " postage.  With an estimated cost of: " & vbCrLf & vbCrLf
            _text &= ChrW(163) & FormatNumber(_lastEstimation.PrinceIncVAT, 2) & " including " & ChrW(163) & FormatNumber(_lastEstimation.VATValue, 2) & " VAT at a rate of " & _lastEstimation.VATRate & "."
            _text &= vbCrLf & vbCrLf & "Once submitted you will be unable to cancel the order!"

            If Double.Parse(lblBalance.Text) < _lastEstimation.PrinceIncVAT Then
                DorleVo.clsDmsData.DmsMsgbox("You do not have sufficient credit to process this mailshot!", MsgBoxStyle.Exclamation)
                lblInfo.Text = ""

                pnlInfoBg.Visible = False

                Try 'Remove the please wait message
                    dms.PleaseWaitClear()
                Catch
                End Try

                Return False
            Else
                ' True only when the user presses OK in the dialog.
                Return DorleVo.clsDmsData.DmsMsgbox(_text, MsgBoxStyle.OkCancel, "Confirm Submission Details") = MsgBoxResult.Ok
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.ConfirmSubmit - Error: " & ex.Message)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Runs the account top-up, then reloads the balance label with two decimals. If TopUpAccount
    ''' throws, the error is only logged and the balance label keeps its old value.
    ''' </summary>
    Private Sub DocmailTopUp()
        Try
            'TopUp via docmail if that is the preferred method
            If _dmsDocMailClass IsNot Nothing Then
                _dmsDocMailClass.TopUpAccount()
                lblBalance.Text = FormatNumber(_dmsDocMailClass.GetBalance.ToString, 2)
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail.DocmailTopUp - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region "_dmsDocMailClass callbacks"

    ''' <summary>
    ''' Runs when ProcessMailAsync finishes and branches on _proofName. A non-empty name loads and
    ''' shows the proof image and sizes picProof and the scroll bars; an empty one reads the mailing
    ''' details, shows a summary and saves a submission record. Errors are shown to the user and
    ''' logged.
    ''' </summary>
    Private Sub _dmsDocMailClass_ProcessMailAsync_Completed() Handles _dmsDocMailClass.ProcessMailAsync_Completed
        Try
            Dim _returningMsg As String = String.Empty
            Dim _results As Hashtable
            Dim _estimatedDeliveryDate As String
            Dim _orderRef As String
            Dim _dateCreated As String
            Dim _cost As String
            Dim _staffNo As String = dmsuser.StaffNo
            ' The GUID is read before branching; in the submission branch it becomes both the
            ' record id and the first field of the saved data.
            Dim _mailingGUID As String = _dmsDocMailClass.mailingGUID.ToString

            If _proofName.Length > 0 Then
                pnlInfoBg.Visible = False
                ' The new image is assigned before the previous one is disposed, so picProof never
                ' holds a disposed image. Image.FromFile keeps its file locked until that image is
                ' disposed.
                Dim i As Image = Image.FromFile(_proofName)
                picProof.Image = i
                If _shownProofImage IsNot Nothing Then _shownProofImage.Dispose()
                _shownProofImage = i

                'What is the width and height?
                picProof.Width = picProof.Image.Width + 5
                ' The box is the image size plus 5, so an 800 by 1130 image gives 805 by 1135.
                ' These become the scroll bar maxima used by the scroll handlers.
                picProof.Height = picProof.Image.Height + 5

                'Scroll bars
                VScrollBar1.Maximum = picProof.Height
                HScrollBar1.Maximum = picProof.Width

                dms.PleaseWaitClear()

                i = Nothing
            Else
                lblInfo.Text &= vbCrLf & vbCrLf

                'Get the mail details and save things to the datastore
                _results = _dmsDocMailClass.GetMailDetails

                lblInfo.Text = ""
                ' Each key is matched exactly as written against the table from GetMailDetails. A
                ' key that is not found gives Nothing, which appears as empty text in the summary.
                _dateCreated = _results("Created")
                _orderRef = _results("Order ref")
                _cost = _results("Price inc VAT")
                _estimatedDeliveryDate = _results("Estimated delivery date")

                _returningMsg = "Mailing submitted - " & _dmsDocMailClass.mailingName & vbCrLf & vbCrLf
                _returningMsg &= "Date Created                  : " & _dateCreated & vbCrLf
                _returningMsg &= "Order Number                  : " & _orderRef & vbCrLf
                _returningMsg &= "Euro Address Count            : " & _results("Mailing list western Europe count") & vbCrLf
                _returningMsg &= "World Address Count           : " & _results("Mailing list rest of the world coun") & vbCrLf
                _returningMsg &= "Valid Address Count           : " & _results("Mailing list good address count") & vbCrLf & vbCrLf
                _returningMsg &= "VAT Value                     : " & _results("VAT") & vbCrLf
                _returningMsg &= "Price inc VAT                 : " & _results("Price inc VAT") & vbCrLf & vbCrLf
                _returningMsg &= "Addresses with Post Surcharge : " & _results("Mailing list surcharge postage") & vbCrLf
                _returningMsg &= "Has Paid                      : " & _results("Has paid?") & vbCrLf & vbCrLf
                _returningMsg &= "Estimated Delivery Date       : " & _estimatedDeliveryDate & vbCrLf
                _returningMsg &= "Submitted by                  : " & dmsuser.StaffName & "[" & dmsuser.StaffNo & "]"

                lblInfo.Text = _returningMsg
                Dim _id As String = _mailingGUID
                ' Six fields are joined with the VM value in a fixed order: GUID, order reference,
                ' created date, cost, staff number and estimated delivery date.
                Dim _data As String = _mailingGUID & DorleVo.clsDmsData.VM & _orderRef & DorleVo.clsDmsData.VM
                _data &= _dateCreated & DorleVo.clsDmsData.VM & _cost & DorleVo.clsDmsData.VM & _staffNo & DorleVo.clsDmsData.VM & _estimatedDeliveryDate
                _dmsDocMailClass.SaveSubmission(_id, _data)

                dms.PleaseWaitClear()
            End If


        Catch ex As Exception
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _errorTitle)
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail._dmsDocMailClass_ProcessMailAsync_Completed - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Appends each progress message on its own line, skipping it only when it equals the message
    ''' just before it. Two consecutive identical messages add one line, but A, B, A adds three.
    ''' </summary>
    Private Sub _dmsDocMailClass_Process_Message(ByVal Message As String, ByVal TimeStamp As Date) Handles _dmsDocMailClass.Process_Message
        Try
            If Message <> _lastMsg Then
                If lblInfo.Text.Length > 0 Then
                    lblInfo.Text &= vbCrLf
                End If
                lblInfo.Text &= Message

                _lastMsg = Message
            End If
        Catch ex As Exception
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _errorTitle)
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail._dmsDocMailClass_Process_Message - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Error messages are always appended and are not stored in _lastMsg. A progress message equal
    ''' to the last one before the error is therefore still skipped.
    ''' </summary>
    Private Sub _dmsDocMailClass_Process_Error(ByVal Message As String) Handles _dmsDocMailClass.Process_Error
        Try
            If lblInfo.Text.Length > 0 Then
                lblInfo.Text &= vbCrLf
            End If
            lblInfo.Text &= Message

        Catch ex As Exception
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, _errorTitle)
            WriteDiagnostics("JalriTo.frmNewMarketingRunDocMail._dmsDocMailClass_Process_Error - Error: " & ex.Message)
        End Try
    End Sub


#End Region


End Class
