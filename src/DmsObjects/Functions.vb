' Generates DMS documents and records staff activity. Each document method builds a DynamicArray
' request, sends it to the server through dms.CallProg("WIN.GETDOC"), strips one trailing form
' feed, and keeps the text in m_PrintData. It then passes the result to an EvlaTo.DmsForm, after
' choosing that form's printer from the Printer setting. Some calls leave state in the instance:
' _PrintType stays set across calls; GlobBranchNo, set by each document call, names the letterhead
' image PrintPage draws; and LoadDoc and PrintPage share m_PrintData and m_tmpPrintData during a
' print job. AddLog appends lines to a staff activity record and, for quotes and orders, to the
' customer's history. LoadMeByName loads an assembly by file name and creates an object from it by
' reflection, keeping the reason for any failure in LastErrorMessage.
Imports DevExpress.LookAndFeel
Imports System.Net.Mail
Imports DevExpress.XtraEditors
Imports System.Reflection

Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.IO
Imports Newtonsoft.Json
Imports EvlaTo.DmsForm
Imports Extensions
Public Class Functions
    Private Const NoForms As Boolean = False
    ''' <summary>
    ''' AddLog writes these as their integer text in field 2 of each log line. The numbers are
    ''' explicit, so reordering members does not change stored values.
    ''' </summary>
    Public Enum ActivityType
        Contact = 1
        Demo_Drive = 6
        Verbal_Quote = 7
        Standard_Letter = 8
        Workshop_Job = 20
        Parts_Invoice = 10
        Sales_Quotation = 4
        Vehicle_Invoice = 30
        SalesLedger_Invoice = 40
        SalesOrder = 3
        SalesFollowUp = 5
        Note = 9
        Task = 11
        ' Other names 018 uses for these values.
        Opportunity = SalesFollowUp
        VehicleSellInProgress = SalesOrder
    End Enum

    ' A customer with a business name is a Trade deal, otherwise Retail (as CustomerType: 1 private, 2 business).
    Public Enum DealType
        Retail = 1
        Trade = 2
    End Enum

    ''' <summary>
    ''' Members count up from 1 (InvoicePrinter 1 through MultiForm 13), so 0 is not a member and
    ''' GetDocument can use 0 to mean "keep the current setting". The integer is also passed to
    ''' DmsFormPrinter.exe; for example LandscapeReportPrinter is sent as 4.
    ''' </summary>
    Public Enum PrintType
        InvoicePrinter = 1
        JobCardPrinter
        PortraitReportPrinter
        LandscapeReportPrinter
        Preview
        PL_Analysis
        Pdf
        Modern
        LaserPrinter
        mdifDocPrinter
        OnScreen
        StimulSoft
        MultiForm
        ' Other names the parts screens (026) use for these values (aliases).
        picknote = InvoicePrinter
        printPreview = Preview
        Report = PortraitReportPrinter
        STIMULSOFT_REPORT = StimulSoft
    End Enum

    ''' <summary>
    ''' Read by every document method's Select Case. Only the first four members pick a DmsForm
    ''' printer; every other value falls through and leaves the form's own choice. The value stays
    ''' set for later calls on the same instance.
    ''' </summary>
    Private _PrintType As PrintType = PrintType.InvoicePrinter
    Public Property Printer() As PrintType
        Get
            Return _PrintType
        End Get
        Set(ByVal value As PrintType)
            _PrintType = value
        End Set
    End Property
    ''' <summary>
    ''' One data object per Functions instance. The named records used below (PrintOut,
    ''' externalprogram, externalsettings, ActivityLog, CustomerHistory) are reused under the same
    ''' names on every call.
    ''' </summary>
    Private dms As New DorleVo.clsDmsData
    ''' <summary>
    ''' The text of the last document WIN.GETDOC returned, minus one trailing form feed. LoadDoc
    ''' copies it at the start of each print job.
    ''' </summary>
    Private m_PrintData As String
    ''' <summary>
    ''' The working copy PrintPage uses up one page at a time.
    ''' </summary>
    Private m_tmpPrintData As String
    ''' <summary>
    ''' Declared As String but set from the Integer 1, so it starts as "1". PrintPage uses it in the
    ''' letterhead file name: branch "3" gives invoicepaper3.gif.
    ''' </summary>
    Private GlobBranchNo As String = 1
    ''' <summary>
    ''' Writes a dated line only if the log file already exists; it never creates the file. Any I/O
    ''' failure is swallowed, so calling this from a Catch cannot throw again.
    ''' </summary>
    Private Sub LogError(ByVal Text As String)
        Try
            Dim errString As String = String.Concat(DateTime.Now.ToShortDateString, " - ", DateTime.Now.ToShortTimeString, " [DmsObjects.vb Functions] : ", Text)
            If System.IO.File.Exists(DorleVo.clsDmsData.LogFile) Then
                Using error_log As System.IO.StreamWriter = System.IO.File.AppendText(DorleVo.clsDmsData.LogFile)
                    error_log.WriteLine(errString)
                End Using
            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Declared without a return type, so it returns Object, always Nothing. It always sets field 4
    ''' to "1" and never sets field 6. Any failure is only logged, so the caller cannot tell whether
    ''' the email was sent.
    ''' </summary>
    Public Function EmailDocument(ByVal DocumentType As String, ByVal Ref As String, ByVal branchno As String, ByVal emailaddress As String, ByVal subject As String, Optional ByVal body As String = "", Optional ByVal Background As Boolean = False, Optional ByVal bcc As String = "")

        Try
            Dim tmpstr As String = String.Empty
            Dim tmpdata As String = String.Empty
            GlobBranchNo = branchno
            Dim myvar As New PrideRel.DynamicArray
            ' Request id made of machine name, process id, and server date and time, so it differs
            ' between machines and processes. Calls from one process that fall in the same
            ' Date/Time value get the same id.
            tmpstr = Environment.MachineName & Process.GetCurrentProcess().Id & DorleVo.clsDmsData.Date() & DorleVo.clsDmsData.Time()
            ' Request fields: 1 document type, 2 request id, 3 reference, 4 forms flag, 5 branch,
            ' 7 temporary documents folder.
            myvar.Replace(1, DocumentType)
            myvar.Replace(2, tmpstr)
            myvar.Replace(3, Ref)
            myvar.Replace(4, "1")
            myvar.Replace(5, branchno)
            myvar.Replace(7, Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory)
            ' CallProg's reply replaces the request array. StringVal is the whole reply as one
            ' string.
            myvar = dms.CallProg("WIN.GETDOC", myvar)
            tmpdata = myvar.StringVal
            ' Only one trailing form feed is removed. An empty reply makes Substring(-1, 1) throw,
            ' and the Catch logs it.
            If tmpdata.Substring(Len(tmpdata) - 1, 1) = vbFormFeed Then
                tmpdata = tmpdata.Remove(Len(tmpdata) - 1, 1)
            End If
            m_PrintData = tmpdata

            ' The reply is stored in the PrintOut record and read back with get_record for the
            ' form call.
            dms.createrecord("PrintOut", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.save)
            dms.set_record("PrintOut", myvar)
            Dim x As New EvlaTo.DmsForm
            Select Case _PrintType
                Case PrintType.InvoicePrinter
                    x.SelectInvoicePrinter()
                Case PrintType.JobCardPrinter
                    x.SelectJobCardPrinter()
                Case PrintType.PortraitReportPrinter
                    x.SelectPortraitReportPrinter()
                Case PrintType.LandscapeReportPrinter
                    x.SelectLandscapeReportPrinter()
            End Select
            ' Background and bcc are passed unchanged to the form's email routine.
            x.EmailForm(dms.get_record("PrintOut"), emailaddress, subject, body, Background, bcc)
            x = Nothing
        Catch ex As Exception
            LogError(String.Concat("Error in EmailDocument = ", ex.Message))
        End Try

        Return Nothing
    End Function
#Region "Generate document using Postscript"
    ''' <summary>
    ''' Returns the document text, or "" when the job goes to DmsFormPrinter.exe or fails before the
    ''' reply arrives. A non-zero Printer argument changes _PrintType for later calls too. Three
    ''' routes: the external printer program (only when Preview is False), the DmsForm view or
    ''' print, and a PrintDocument drawn by LoadDoc and PrintPage.
    ''' </summary>
    Public Function GetDocument(ByVal DocumentType As String, ByVal Ref As String, Optional ByVal Preview As Boolean = False, Optional ByVal BranchNo As String = "", Optional ByVal HeadedPaper As Boolean = False, Optional ByVal WaitTime As Integer = 5, Optional ByVal NoCopies As Integer = 1, Optional ByVal isPrint As Boolean = True, Optional ByVal Printer As PrintType = 0) As String
        ' A Printer given here is set as the Printer property is (0, the default, leaves it as it is).
        If Printer <> 0 Then _PrintType = Printer
        Dim tmpdata As String = String.Empty
        Dim tmpstr As String = String.Empty
        Dim docfound As Boolean = False
        Dim copyno As Integer = 0
        Dim myvar As New PrideRel.DynamicArray
        GlobBranchNo = BranchNo
        Dim useExternalPrinter As Boolean
        Dim startInfo As ProcessStartInfo
        ' The wait message shown for a preview is cleared just before the form view opens, or in
        ' the Catch.
        If Preview Then
            dms.PleaseWait("Generating Document")
        Else
            ' The branch goes in field 1 of the request to WIN.FORMS.EXTERNAL.SETTINGS. Field 1 of
            ' the reply equal to "1" turns on the external printer.
            dms.CreateRecordOnly("externalprogram")
            dms.CreateRecordOnly("externalsettings")
            dms.set_data("externalprogram", 1, 0, 0, BranchNo)
            dms.set_record("externalsettings", dms.CallProg("WIN.FORMS.EXTERNAL.SETTINGS", dms.get_record("externalprogram")))
            useExternalPrinter = (dms.get_data("externalsettings", 1, 0, 0) = "1")
            ' The relative path is resolved against the current working directory. Both conditions
            ' are evaluated because And does not short-circuit.
            If System.IO.File.Exists("DmsFormPrinter.exe") And useExternalPrinter Then
                Try
                    startInfo = New ProcessStartInfo("DmsFormPrinter.exe")
                    With startInfo
                        ' Arguments are joined by single spaces without quotes, so each value must
                        ' contain no spaces to keep its position. Example: "INV", "123", branch
                        ' "2", headed paper, other defaults gives "INV 123 2 1 5 1 1".
                        .Arguments = DocumentType & " " & Ref & " " & BranchNo & " " & IIf(HeadedPaper, "1", "0") & " " & WaitTime.ToString() & " " & NoCopies.ToString() & " " & CInt(_PrintType).ToString()
                    End With
                    startInfo.WindowStyle = ProcessWindowStyle.Hidden
                    Process.Start(startInfo)
                    ' Returns at once without waiting for the printer process. A start failure
                    ' is logged and also returns an empty string.
                    Return String.Empty
                Catch ex As Exception
                    LogError(String.Concat("Error starting DmsFormPrinter in GetDocument = ", ex.Message))
                    Return String.Empty
                End Try
            End If
        End If
        Try
            tmpstr = Environment.MachineName & Process.GetCurrentProcess().Id & DorleVo.clsDmsData.Date() & DorleVo.clsDmsData.Time()
            myvar.Replace(1, DocumentType)
            myvar.Replace(2, tmpstr)
            myvar.Replace(3, Ref)
            ' Forms() returns True, so field 4 is set to "1" here.
            If Forms() Then myvar.Replace(4, "1")
            myvar.Replace(5, BranchNo)
            myvar.Replace(7, Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory)
            myvar = dms.CallProg("WIN.GETDOC", myvar)
            Dim has_text = myvar.Extract(3, 6)
            ' Set once CallProg returns without throwing; the reply's content is not checked.
            docfound = True
            tmpdata = myvar.StringVal
            If tmpdata.Substring(Len(tmpdata) - 1, 1) = vbFormFeed Then
                tmpdata = tmpdata.Remove(Len(tmpdata) - 1, 1)
            End If
            m_PrintData = tmpdata
            If Forms() Then
                dms.createrecord("PrintOut", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.save)
                dms.set_record("PrintOut", myvar)
                Dim x As New EvlaTo.DmsForm
                Select Case _PrintType
                    Case PrintType.InvoicePrinter
                        x.SelectInvoicePrinter()
                    Case PrintType.JobCardPrinter
                        x.SelectJobCardPrinter()
                    Case PrintType.PortraitReportPrinter
                        x.SelectPortraitReportPrinter()
                    Case PrintType.LandscapeReportPrinter
                        x.SelectLandscapeReportPrinter()
                End Select
                If Preview Then
                    dms.PleaseWaitClear()
                    x.ViewForm(dms.get_record("PrintOut"))
                Else
                    ' When both Preview and isPrint are False, nothing is printed but the text is
                    ' still returned, so callers can fetch the text alone.
                    If isPrint Then
                        ' Each copy prints the same PrintOut record. If NoCopies is 0 or less, the
                        ' loop does not run.
                        For copyno = 1 To NoCopies
                            x.PrintForm(dms.get_record("PrintOut"))
                        Next
                    End If
                End If
                Return tmpdata
            End If
            If Preview Then
                If docfound Then
                    ' An 800 by 600 preview at 100% zoom. Errors raised by the dialog are ignored.
                    Dim oPreview As New PrintPreviewDialog()
                    Dim doc As PrintDocument = New PrintDocument()
                    AddHandler doc.PrintPage, New PrintPageEventHandler(AddressOf PrintPage)
                    AddHandler doc.BeginPrint, New System.Drawing.Printing.PrintEventHandler(AddressOf LoadDoc)
                    Try

                        oPreview.Document = doc
                        oPreview.Width = 800
                        oPreview.Height = 600

                        ' Set the caption.
                        oPreview.Text = "Print Out"

                        oPreview.PrintPreviewControl.Zoom = 1.0

                        oPreview.ShowDialog()

                    Catch ex As Exception
                    End Try
                Else
                    DorleVo.clsDmsData.DmsMsgbox("Document Not available", MsgBoxStyle.Exclamation, Nothing)
                End If
            Else
                If docfound Then
                    Dim doc As PrintDocument = New PrintDocument()
                    AddHandler doc.PrintPage, New PrintPageEventHandler(AddressOf PrintPage)
                    AddHandler doc.BeginPrint, New System.Drawing.Printing.PrintEventHandler(AddressOf LoadDoc)

                    doc.DocumentName = "Dms Document"
                    ' Each Print raises BeginPrint again, so LoadDoc refills the working copy and
                    ' every copy starts from page one.
                    For copyno = 1 To NoCopies
                        doc.Print()
                    Next
                End If
            End If
        Catch ex As Exception
            ' After a failure the method returns whatever tmpdata held: "" if the failure came
            ' before StringVal was read, otherwise the text.
            LogError(String.Concat("Error in GetDocument = ", ex.Message))
            If Preview Then dms.PleaseWaitClear()
        End Try
        Return tmpdata
    End Function

    ''' <summary>
    ''' Same request as GetDocument, except field 4 is always "1", field 7 is not set, and field 6
    ''' may be set. The whole reply goes straight to DmsForm.DocumentToByteArray without the
    ''' PrintOut record. Any exception returns Nothing.
    ''' </summary>
    Public Function DocumentToByteArray(ByVal documentType As String, ByVal ref As String, ByVal branchNo As String) As Byte()

        Try
            GlobBranchNo = branchNo
            Dim tmpdata As String = String.Empty
            Dim tmpstr As String = Environment.MachineName & Process.GetCurrentProcess().Id & DorleVo.clsDmsData.Date() & DorleVo.clsDmsData.Time()
            Dim myvar As New PrideRel.DynamicArray
            myvar.Replace(1, documentType)
            myvar.Replace(2, tmpstr)
            myvar.Replace(3, ref)
            myvar.Replace(4, "1")
            myvar.Replace(5, branchNo)
            ' Field 6 is "1" only with the SIGNABLE licence; otherwise it stays empty.
            If dms.hasLicence("SIGNABLE") Then
                myvar.Replace(6, "1")
            End If
            myvar = dms.CallProg("WIN.GETDOC", myvar)
            tmpdata = myvar.StringVal
            If tmpdata.Substring(Len(tmpdata) - 1, 1) = vbFormFeed Then
                tmpdata = tmpdata.Remove(Len(tmpdata) - 1, 1)
            End If
            m_PrintData = tmpdata
            Dim x As New EvlaTo.DmsForm
            Select Case _PrintType
                Case PrintType.InvoicePrinter
                    x.SelectInvoicePrinter()
                Case PrintType.JobCardPrinter
                    x.SelectJobCardPrinter()
                Case PrintType.PortraitReportPrinter
                    x.SelectPortraitReportPrinter()
                Case PrintType.LandscapeReportPrinter
                    x.SelectLandscapeReportPrinter()
            End Select
            Return x.DocumentToByteArray(myvar)
        Catch ex As Exception
            LogError("Error in GetDocument = " & ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same as DocumentToByteArray, but asks the form for a list of byte arrays and passes type
    ''' (default 1) through to it.
    ''' </summary>
    Public Function DocumentToByteArrays(ByVal documentType As String, ByVal ref As String, ByVal branchNo As String, Optional ByVal type As Integer = 1) As List(Of Byte())

        Try
            GlobBranchNo = branchNo
            Dim tmpdata As String = String.Empty
            Dim tmpstr As String = Environment.MachineName & Process.GetCurrentProcess().Id & DorleVo.clsDmsData.Date() & DorleVo.clsDmsData.Time()
            Dim myvar As New PrideRel.DynamicArray
            myvar.Replace(1, documentType)
            myvar.Replace(2, tmpstr)
            myvar.Replace(3, ref)
            myvar.Replace(4, "1")
            myvar.Replace(5, branchNo)
            If dms.hasLicence("SIGNABLE") Then
                myvar.Replace(6, "1")
            End If
            myvar = dms.CallProg("WIN.GETDOC", myvar)
            tmpdata = myvar.StringVal
            If tmpdata.Substring(Len(tmpdata) - 1, 1) = vbFormFeed Then
                tmpdata = tmpdata.Remove(Len(tmpdata) - 1, 1)
            End If
            m_PrintData = tmpdata
            Dim x As New EvlaTo.DmsForm
            Select Case _PrintType
                Case PrintType.InvoicePrinter
                    x.SelectInvoicePrinter()
                Case PrintType.JobCardPrinter
                    x.SelectJobCardPrinter()
                Case PrintType.PortraitReportPrinter
                    x.SelectPortraitReportPrinter()
                Case PrintType.LandscapeReportPrinter
                    x.SelectLandscapeReportPrinter()
            End Select
            Return x.DocumentToByteArrays(myvar, type)
        Catch ex As Exception
            LogError("Error in GetDocument = " & ex.Message)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same route as GetDocument, minus the external printer check, isPrint and the Printer
    ''' argument; Preview and BranchNo must be given. Its preview uses ViewForm2, and when Preview
    ''' is False it always prints NoCopies copies.
    ''' </summary>
    Public Function GetDocument2(ByVal DocumentType As String, ByVal Ref As String, ByVal Preview As Boolean, ByVal BranchNo As String, Optional ByVal HeadedPaper As Boolean = False, Optional ByVal WaitTime As Integer = 5, Optional ByVal NoCopies As Integer = 1) As String
        Dim docfound As Boolean = False
        Dim copyno As Integer = 0
        Dim tmpdata As String = String.Empty
        GlobBranchNo = BranchNo
        Dim tmpstr As String
        Dim myvar As New PrideRel.DynamicArray
        If Preview Then dms.PleaseWait("Generating Document")
        Try
            tmpstr = Environment.MachineName & Process.GetCurrentProcess().Id & DorleVo.clsDmsData.Date() & DorleVo.clsDmsData.Time()
            myvar.Replace(1, DocumentType)
            myvar.Replace(2, tmpstr)
            myvar.Replace(3, Ref)
            If Forms() Then myvar.Replace(4, "1")
            myvar.Replace(5, BranchNo)
            myvar.Replace(7, Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory)
            myvar = dms.CallProg("WIN.GETDOC", myvar)
            docfound = True
            tmpdata = myvar.StringVal
            If tmpdata.Substring(Len(tmpdata) - 1, 1) = vbFormFeed Then
                tmpdata = tmpdata.Remove(Len(tmpdata) - 1, 1)
            End If
            m_PrintData = tmpdata
            If Forms() Then
                dms.createrecord("PrintOut", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.save)
                dms.set_record("PrintOut", myvar)
                Dim x As New EvlaTo.DmsForm
                Select Case _PrintType
                    Case PrintType.InvoicePrinter
                        x.SelectInvoicePrinter()
                    Case PrintType.JobCardPrinter
                        x.SelectJobCardPrinter()
                    Case PrintType.PortraitReportPrinter
                        x.SelectPortraitReportPrinter()
                    Case PrintType.LandscapeReportPrinter
                        x.SelectLandscapeReportPrinter()
                End Select
                If Preview Then
                    dms.PleaseWaitClear()
                    x.ViewForm2(dms.get_record("PrintOut"))
                Else
                    For copyno = 1 To NoCopies
                        x.PrintForm(dms.get_record("PrintOut"))
                    Next
                End If
                Return tmpdata
            End If
            If Preview Then
                If docfound Then
                    Dim oPreview As New PrintPreviewDialog()
                    Dim doc As PrintDocument = New PrintDocument()
                    AddHandler doc.PrintPage, New PrintPageEventHandler(AddressOf PrintPage)
                    AddHandler doc.BeginPrint, New System.Drawing.Printing.PrintEventHandler(AddressOf LoadDoc)
                    Try

                        oPreview.Document = doc
                        oPreview.Width = 800
                        oPreview.Height = 600

                        ' Set the caption.
                        oPreview.Text = "Print Out"

                        oPreview.PrintPreviewControl.Zoom = 1.0

                        oPreview.ShowDialog()

                    Catch ex As Exception
                    End Try
                Else
                    DorleVo.clsDmsData.DmsMsgbox("Document Not available", MsgBoxStyle.Exclamation, Nothing)
                End If
            Else
                If docfound Then
                    Dim doc As PrintDocument = New PrintDocument()
                    AddHandler doc.PrintPage, New PrintPageEventHandler(AddressOf PrintPage)
                    AddHandler doc.BeginPrint, New System.Drawing.Printing.PrintEventHandler(AddressOf LoadDoc)

                    doc.DocumentName = "Dms Document"
                    For copyno = 1 To NoCopies
                        doc.Print()
                    Next
                End If
            End If
        Catch ex As Exception
            LogError(String.Concat("Error in GetDocument2 = ", ex.Message))
            If Preview Then dms.PleaseWaitClear()
        End Try
        Return tmpdata
    End Function
    ''' <summary>
    ''' Handles BeginPrint. It refills the working copy from m_PrintData, turning each Chr(254) into
    ''' a carriage return so PrintPage sees it as a line break: "A" &amp; Chr(254) &amp; "B" prints
    ''' as two lines. If m_PrintData is Nothing, Replace throws and the error is logged.
    ''' </summary>
    Private Sub LoadDoc(ByVal sender As Object, ByVal ev As System.ComponentModel.CancelEventArgs)

        Try
            m_tmpPrintData = m_PrintData.Replace(Chr(254), ControlChars.Cr)
        Catch ex As Exception
            LogError("Error in LoadDoc = " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Handles each PrintPage. It prints the text up to the next form feed as one page, one line
    ''' per carriage return, in Courier New 9. Lines start at the left margin, 50 units below the
    ''' top margin.
    ''' </summary>
    Private Sub PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim pgLine As Single = 0
        Dim lineCnt As Integer = 0
        Dim lftMargin As Single = ev.MarginBounds.Left
        Dim tpMargin As Single = ev.MarginBounds.Top + 50
        Dim printFont As Font
        Dim linesPerPage As Single
        Dim tmpstr As String = String.Empty
        Try
            printFont = New System.Drawing.Font("Courier New", 9)
            linesPerPage = ev.MarginBounds.Height / printFont.GetHeight(ev.Graphics)
            Try
                ' Text without a form feed gives the whole remaining text as the last page.
                tmpstr = m_tmpPrintData.Split(vbFormFeed)(0)
            Catch
                tmpstr = m_tmpPrintData
            End Try
            ' Removes this page and then its separating form feed: "A" & vbFormFeed & "B" prints
            ' "A" and leaves "B" for the next page.
            m_tmpPrintData = m_tmpPrintData.Remove(0, Len(tmpstr))
            If m_tmpPrintData.Length > 0 Then
                If m_tmpPrintData.StartsWith(vbFormFeed) Then m_tmpPrintData = m_tmpPrintData.Remove(0, 1)
            End If
            ' A remainder that is exactly CR LF counts as empty, so it does not start another
            ' page.
            If m_tmpPrintData = vbCrLf Then m_tmpPrintData = ""
            Dim outstr As String()
            Try
                outstr = tmpstr.Split(CChar(vbCr))
            Catch ex As Exception
                ReDim outstr(0)
                outstr(0) = tmpstr
            End Try
            For Each Line As String In outstr
                ' Each line is one font height below the last. With a height of 14, the third line
                ' (lineCnt 2) is drawn at top margin + 50 + 28.
                pgLine = tpMargin + ((lineCnt * printFont.GetHeight(ev.Graphics)))
                ev.Graphics.DrawString(Line, printFont, System.Drawing.Brushes.Black, lftMargin, pgLine, New StringFormat())
                lineCnt += 1
            Next
            Try
                ' The branch letterhead from the temporary forms folder is drawn at (10, 10),
                ' after the text, so it paints over it. A missing file or image error only skips
                ' the image.
                Dim letterheadImageFilename As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempFormsDirectory, String.Format("invoicepaper{0}.gif", GlobBranchNo))
                If File.Exists(letterheadImageFilename) Then

                    ev.Graphics.DrawImage(Image.FromFile(letterheadImageFilename), 10, 10)
                End If
            Catch
            End Try


            ' When the text runs out, the working copy is reset to the full document.
            If m_tmpPrintData <> "" Then
                ev.HasMorePages = True
            Else
                ev.HasMorePages = False
                m_tmpPrintData = m_PrintData
            End If
        Catch ex As Exception
            LogError("Error in PrintPage = " & ex.Message)
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' Shared, and always returns True through assignment to the function name. The document
    ''' methods use it to set field 4 and to choose the DmsForm route.
    ''' </summary>
    Public Shared Function Forms() As Boolean
        Forms = True
    End Function
    ''' <summary>
    ''' Declared without a return type, so it returns Object, always Nothing. A customer reference
    ''' is cut at its first ".", so "1234.2" is logged as "1234". Each failure is logged separately
    ''' and never rethrown.
    ''' </summary>
    Public Function AddLog(ByVal StaffNo As String, ByVal Type As ActivityType, ByVal subtype As String, ByVal Ref As String, ByVal customer As String, ByVal Text As String)
        ' Log Staff Notes
        Dim tmplineno As Integer = 0
        Try
            Try
                ' A Nothing customer makes IndexOf throw, and the inner Catch ignores it. VB
                ' treats Nothing as equal to "", so no history line follows.
                If customer.IndexOf(".") >= 0 Then
                    customer = customer.Split(".")(0)
                End If
            Catch
            End Try
            ' The record key is the staff number, a dot, and the server date, so each staff member
            ' gets one activity record per day. It is opened for update.
            dms.createrecord("ActivityLog", "CUSTOMERS.INVOICES, STAFF.ACTIVITY", String.Concat(StaffNo, ".", DorleVo.clsDmsData.Date()), DorleVo.clsDmsData.ReadAction.Update)
            ' The next line number is the count of values in field 2 plus one: a record holding 4
            ' entries gets its new entry at position 5. Fields 1 to 7 are all written at that
            ' position, so they stay in line.
            tmplineno = dms.get_Dcount("ActivityLog", 2, 0) + 1
            Try
                dms.set_data("ActivityLog", 1, tmplineno, 0, Ref)
                dms.set_data("ActivityLog", 2, tmplineno, 0, CStr(CInt(Type)))
                dms.set_data("ActivityLog", 3, tmplineno, 0, CStr(DorleVo.clsDmsData.Date()))
                dms.set_data("ActivityLog", 4, tmplineno, 0, CStr(DorleVo.clsDmsData.Time()))
                dms.set_data("ActivityLog", 5, tmplineno, 0, customer)
                dms.set_data("ActivityLog", 6, tmplineno, 0, Text)
                dms.set_data("ActivityLog", 7, tmplineno, 0, subtype)
                dms.WriteRecord("ActivityLog")
            Catch ex As Exception
                LogError(String.Concat("Error In AddLog, writing ActivityLog To CUSTOMERS.INVOICES, STAFF.ACTIVITY = ", ex.Message))
            End Try
            ' History is written only for Sales_Quotation (4) and SalesOrder (3), and for the
            ' alias VehicleSellInProgress, which equals SalesOrder. It has its own Try, so it is
            ' attempted even if the activity write failed.
            If customer <> "" And (Type = ActivityType.Sales_Quotation Or Type = ActivityType.SalesOrder) Then    ' Also Log History
                Try
                    ' History is keyed by the customer alone. Field 5 holds the staff number,
                    ' where the activity line holds the customer.
                    dms.createrecord("CustomerHistory", "CUSTOMERS.INVOICES", customer, DorleVo.clsDmsData.ReadAction.Update)
                    Dim tmpnextline As Integer = dms.get_Dcount("CustomerHistory", 2, 0) + 1
                    dms.set_data("CustomerHistory", 1, tmpnextline, 0, Ref)
                    dms.set_data("CustomerHistory", 2, tmpnextline, 0, CStr(CInt(Type)))
                    dms.set_data("CustomerHistory", 3, tmpnextline, 0, CStr(DorleVo.clsDmsData.Date()))
                    dms.set_data("CustomerHistory", 4, tmpnextline, 0, CStr(DorleVo.clsDmsData.Time()))
                    dms.set_data("CustomerHistory", 5, tmpnextline, 0, StaffNo)
                    dms.set_data("CustomerHistory", 6, tmpnextline, 0, Text)
                    dms.set_data("CustomerHistory", 7, tmpnextline, 0, subtype)
                    dms.WriteRecord("CustomerHistory")
                Catch ex As Exception
                    LogError(String.Concat("Error in AddLog writing CustomerHistory to CUSTOMERS.INVOICES = ", ex.Message))
                End Try

            End If
        Catch ex As Exception
            LogError(String.Concat("Unexpected error in AddLog = ", ex.Message))
        End Try

        Return Nothing
    End Function

    Private ReadOnly Property DmsServerName As String
        Get
            Return dms.ServerName
        End Get
    End Property

    ''' <summary>
    ''' Loads vstrAssemblyName from the application folder, or failing that from DMS\DMS Navigator
    ''' under Program Files, and creates vstrClassName with vArgs as constructor arguments. Never
    ''' throws: every failure is logged with the step reached, kept in LastErrorMessage, and the
    ''' function returns Nothing.
    ''' </summary>
    Public Shared Function LoadMeByName(ByVal vstrAssemblyName As String, ByVal vstrClassName As String, Optional ByVal vArgs() As Object = Nothing) As Object
        ' Worked out once, so every log line from one call shares its start time.
        Dim logString As String = String.Concat(DateTime.Now.ToShortDateString, " - ", DateTime.Now.ToShortTimeString, " [DmsObjects.vb Functions.LoadMeByName()] : ")
        ' Tracks which step the load reached; the outer Catch logs it.
        Dim setupstr As String = "<START FUNCTION:TESTING Application DIRECTORY And DLL EXISTS>"
        Dim oObject As Object
        Dim DirToSearch As String
        Try
            If System.IO.File.Exists(DorleVo.clsDmsData.LogFile) Then
                Using error_log As System.IO.StreamWriter = System.IO.File.AppendText(DorleVo.clsDmsData.LogFile)
                    error_log.WriteLine(String.Concat(logString, "Attempting To load assembly - ", vstrAssemblyName))
                    error_log.WriteLine(String.Concat(logString, "Class - ", vstrClassName))
                    error_log.WriteLine(String.Concat(logString, " -- Args-"))
                    ' If vArgs is Nothing, For Each throws here; the empty Catch skips the rest of
                    ' the logging and loading goes on.
                    For Each a_object As Object In vArgs
                        error_log.WriteLine(String.Concat(logString, "    -- ", a_object.ToString))
                    Next
                End Using
            End If
        Catch
        End Try

        oObject = Nothing
        ' If not found in app directory then check to see if in DMS directory.
        ' The program's folder (the application base: the same folder as StartupPath in the program,
        ' and the output folder under a test host).
        DirToSearch = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("\"c, "/"c)
        Try    'trying to fix VB errors 3846 and 5002
            ' The file's own spelling of the name, which a case-sensitive file system needs.
            vstrAssemblyName = If(IO.Directory.GetFiles(DirToSearch).Select(AddressOf IO.Path.GetFileName).FirstOrDefault(Function(f) String.Equals(f, vstrAssemblyName, StringComparison.OrdinalIgnoreCase)), vstrAssemblyName)
            ' Dir returns "" when no file matches. The fallback folder comes from
            ' SpecialFolder.ProgramFiles, which for a 32-bit process on 64-bit Windows is the x86
            ' Program Files folder.
            If Dir(DirToSearch & "\" & vstrAssemblyName, FileAttribute.Normal).Equals("") Then
                setupstr = "<SETTING DIRNAME To PROGRAMFILES>"
                DirToSearch = String.Concat(System.Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "\DMS\DMS Navigator")
            End If
            Dim cMessage As String
            ' If the file is in neither folder, the failure is logged and the throw goes to the
            ' outer Catch.
            If Dir(DirToSearch & "\" & vstrAssemblyName, FileAttribute.Normal).Equals("") Then
                Try
                    If System.IO.File.Exists(DorleVo.clsDmsData.LogFile) Then
                        Using error_log As System.IO.StreamWriter = System.IO.File.AppendText(DorleVo.clsDmsData.LogFile)
                            error_log.WriteLine(String.Concat(logString, "Unable To locate any files looking For ", vstrAssemblyName, " In directory - ", DirToSearch))
                        End Using
                    End If
                Catch
                End Try
                Throw New Exception("Assembly name could Not be found Or wrong assembly name passed To DmsObjects")
            End If

            setupstr = "<TESTING DLL Is PRESENT>"
            ' Check that we can find the asmbly in our dir
            If Not System.IO.File.Exists(String.Concat(DirToSearch, "\", vstrAssemblyName)) Then
                Try
                    If System.IO.File.Exists(DorleVo.clsDmsData.LogFile) Then
                        Using error_log As System.IO.StreamWriter = System.IO.File.AppendText(DorleVo.clsDmsData.LogFile)
                            error_log.WriteLine(String.Concat(logString, "Unable To find DLL ", vstrAssemblyName, " In directory - ", DirToSearch))
                        End Using
                    End If
                Catch
                End Try
                Throw New Exception("Assembly name could Not be found Or wrong assembly name passed To DmsObjects")
            End If
            cMessage = String.Empty
            Try
                setupstr = "<LOADING ASSEMBLY " & DirToSearch.ToUpper() & "\" & vstrAssemblyName.ToUpper() & ">"
                Dim objSource As Assembly = Assembly.LoadFrom(DirToSearch & "\" & vstrAssemblyName)
                setupstr = "<CREATING INSTANCE Of " & vstrClassName.ToUpper() & ">"
                ' Type name matching ignores case, and vArgs picks the constructor.
                ' Assembly.CreateInstance returns Nothing instead of throwing when no type has
                ' that name, and the check below turns that into a failure.
                oObject = objSource.CreateInstance(vstrClassName, True, Reflection.BindingFlags.CreateInstance, Nothing, vArgs, Nothing, Nothing)
            Catch ex As Exception
                ' GetBaseException gives the innermost cause, such as an exception thrown inside
                ' the constructor rather than the reflection wrapper around it.
                cMessage = ex.GetBaseException().Message
            End Try
            If oObject Is Nothing Then Throw New Exception("Assembly load Using " & DirToSearch & "\" & vstrClassName & " via System.Reflection has failed, Error = " & cMessage)
            Return oObject

        Catch ex As Exception
            ' Shared, so any failing call from any instance overwrites it. A successful load
            ' leaves it unchanged.
            LastErrorMessage = ex.Message
            Try
                If System.IO.File.Exists(DorleVo.clsDmsData.LogFile) Then
                    Using error_log As System.IO.StreamWriter = System.IO.File.AppendText(DorleVo.clsDmsData.LogFile)
                        error_log.WriteLine(String.Concat(logString, "Unexpected error has occurred loading DLL ", DirToSearch, "\", vstrClassName, " = ", ex.Message))
                        error_log.WriteLine(String.Concat(logString, " occurring at ", setupstr))
                    End Using
                End If
            Catch
            End Try

            Return Nothing
        End Try
    End Function

    ''' <summary>Why the last LoadMeByName that returned Nothing failed.</summary>
    Public Shared Property LastErrorMessage As String

    ''' <summary>
    ''' Does not call WIN.GETDOC itself: the documents are handed to the form, with the printer
    ''' chosen the same way as elsewhere. The form is disposed only after EmailMultiForm finishes.
    ''' Unlike EmailDocument, exceptions reach the caller's Await.
    ''' </summary>
    Public Async Function EmailMultiDocument(documents As List(Of EvlaTo.EmailDocumentParameters),
    emailAddress As String,
    subject As String,
    body As String,
    bccEmailAddress As String,
    isBackground As Boolean) As Task

        Using x = New EvlaTo.DmsForm
            Select Case _PrintType
                Case PrintType.InvoicePrinter
                    x.SelectInvoicePrinter()
                Case PrintType.JobCardPrinter
                    x.SelectJobCardPrinter()
                Case PrintType.PortraitReportPrinter
                    x.SelectPortraitReportPrinter()
                Case PrintType.LandscapeReportPrinter
                    x.SelectLandscapeReportPrinter()
            End Select
            Await x.EmailMultiForm(documents, emailAddress, subject, body, bccEmailAddress, isBackground)
        End Using
    End Function
End Class
