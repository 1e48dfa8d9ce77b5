' Runs a stored report definition: the constructor loads it, and on load the form builds one
' selection tab for each unanswered prompt field, or runs the report at once when no tab was
' added. Each selection tab hosts an embedded builder form whose Add event writes the answer back
' into the loaded "Report" record and moves to the next tab; answering the last tab triggers the
' run. Running copies the definition, answers included, to a temporary record keyed by machine
' name, has the server program populate the report grid from it, then deletes the copy. Once the
' report is populated, a mailshot page appears when the results carry a Customer_Id column.
Imports EvlaTo
Imports System.ComponentModel
Imports System.Reflection
Imports DevExpress.Utils
Imports Extensions
Imports MinoZa
Imports PrideRel
Imports TalvoTia
Imports DorleVo
Public Class frmReportGeneratorRunReport
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Key of the report definition, used to read the "Report" record from the REPORTS file.
    ''' </summary>
    Private _Report As String

    Public Sub New(ByVal ReportName As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _Report = ReportName
        ' The "Report" record is shared by every later step: field 3 names the field-list text
        ' file, and fields 5, 6 and 7 hold, per line, the field number, the selection kind and the
        ' selection value.
        dms.createrecord("Report", "REPORTS", _Report, DorleVo.clsDmsData.ReadAction.Normal)
    End Sub

    ''' <summary>
    ''' True once GenerateSelection has added at least one selection tab, which tells Load to wait
    ''' for the user instead of running the report.
    ''' </summary>
    Dim _SelectionCreated As Boolean = False

    Private Sub frmReportGeneratorRunReport_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Selection tabs must be built first, because the flag tested next is only set while
            ' they are added.
            GenerateSelection()
            If Not _SelectionCreated Then
                RunReport()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorRunReport_" & System.Reflection.MethodBase.GetCurrentMethod().Name() & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Async Sub, so callers continue without waiting and failures surface only through the Catch
    ''' below, which also clears the wait message.
    ''' </summary>
    Private Async Sub RunReport()


        Try
            ' The definition, with any answers written by the selection events, is copied to a
            ' record keyed "tmp" plus the machine name, so the server run reads a separate copy
            ' rather than the stored definition.
            dms.createrecord("NewReport", "REPORTS", "tmp" & Environment.MachineName, clsDmsData.ReadAction.Normal)
            dms.set_record("NewReport", dms.get_record("Report"))
            dms.WriteRecord("NewReport")


            dms.CreateRecordOnly("tmpReport")
            ' Field 1 passes that temporary key to the server program, alongside the branch and
            ' staff numbers.
            dms.set_data("tmpReport", 1, 0, 0, "tmp" & Environment.MachineName)
            dms.set_data("tmpReport", 2, 0, 0, dmsuser.BranchNo)
            dms.set_data("tmpReport", 3, 0, 0, dmsuser.StaffNo)
            TabControl1.SelectedTabPage = tabReport

            dms.PleaseWait("Generating Report...")
            Await rptReport.PopulateCallAsync("WIN.REPGEN.REPORT.RUN", dms.get_record("tmpReport"), False)
            dms.PleaseWaitClear()
            ' The heading is read from the copy before it is deleted on the next line.
            rptReport.Heading = dms.get_data("NewReport", 1, 0, 0)
            dms.DeleteRecord("NewReport")
        Catch ex As Exception
            dms.PleaseWaitClear()
            WriteDiagnostics("frmReportGeneratorRunReport_RunReport - Error: " & ex.Message, Nothing)
        End Try


    End Sub

    Private Sub GenerateSelection()
        Try
            ' The text file name is built from field 3 of the definition; for example a value of
            ' SALES gives "REPORT.FILE.SALES".
            dms.createrecord("ReportData", "TEXT", "REPORT.FILE." & dms.get_data("Report", 3, 0, 0), DorleVo.clsDmsData.ReadAction.Normal)
            dms.CreateRecordOnly("FieldList")

            ' Field 1 of that text record names a program that is called with the whole record and
            ' returns the field list, where per field number attribute 1 is the label, 2 the type,
            ' 3 the lookup item and 4 an optional lookup file.
            dms.set_record("FieldList", dms.CallProg(dms.get_data("ReportData", 1, 0, 0), dms.get_record("ReportData")))

            Dim SelectionEvent As Boolean = False

            For i As Integer = 1 To dms.Dcount("Report", 5, 0)

                ' A line needs a prompt only when its value (field 7) is still empty and its field
                ' type is not "B".
                If dms.get_data("Report", 7, i, 0) = "" And dms.get_data("FieldList", 2, CInt(dms.get_data("Report", 5, i, 0)), 0) <> "B" Then

                    If SelectionEvent = False Then
                        SelectionEvent = True
                        ' The designer tabs, the report tab included, are cleared only once,
                        ' before the first prompt tab; the report tab is added back at the end so
                        ' it follows every prompt.
                        TabControl1.TabPages.Clear()

                    End If

                    CreateSelectionTab(i)
                    ' Type "N" adds no page, so if only such fields qualify the count stays zero
                    ' and Load runs the report at once.
                    _SelectionCreated = TabControl1.TabPages.Count > 0

                End If

            Next

            If SelectionEvent = True Then
                TabControl1.TabPages.Add(tabReport)

            End If

        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorRunReport_" & System.Reflection.MethodBase.GetCurrentMethod().Name() & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' LineNo is a position in field 5 of the definition; the field number stored there selects the
    ''' type in the field list. Types other than T, D and L add no tab.
    ''' </summary>
    Private Sub CreateSelectionTab(ByVal LineNo As Integer)
        Try
            Dim FieldNo As Integer = CInt(dms.get_data("Report", 5, LineNo, 0))
            Dim [Type] As String = dms.get_data("FieldList", 2, FieldNo, 0)
            Select Case [Type]
                Case "T"
                    AddTextSelection(FieldNo)
                Case "D"
                    AddDateSelection(FieldNo)
                Case "L"
                    AddLookupSelection(FieldNo)
                Case "N"
            End Select
        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorRunReport_" & System.Reflection.MethodBase.GetCurrentMethod().Name() & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' RowNo is a field-list field number, not a definition line; it also becomes the page Tag that
    ''' NextTab searches for.
    ''' </summary>
    Private Sub AddTextSelection(ByVal RowNo As Integer)
        Try
            Dim xtp As New DevExpress.XtraTab.XtraTabPage
            Dim TextForm As New frmReportGeneratorBuildTextForm
            TextForm.Label_1 = dms.get_data("FieldList", 1, RowNo, 0)
            TextForm.FieldNo = RowNo
            TextForm.RunTime = True

            AddHandler TextForm.Add, AddressOf Me.AddSelectionTextEvent
            TextForm.MakeContained(xtp)
            xtp.Tag = RowNo
            xtp.Text = dms.get_data("FieldList", 1, RowNo, 0)
            TabControl1.TabPages.Add(xtp)
        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorRunReport_" & System.Reflection.MethodBase.GetCurrentMethod().Name() & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub AddSelectionTextEvent(ByVal frm As frmReportGeneratorBuildTextForm)
        Try
            ' The answer is written to the definition line whose field 5 holds this field number,
            ' so it travels to the server in the copy made by RunReport.
            Dim RowNo As Integer = dms.locate("Report", frm.FieldNo, 5, 0)
            dms.set_data("Report", 5, RowNo, 0, frm.FieldNo)
            dms.set_data("Report", 6, RowNo, 0, frm.SelectionType)
            dms.set_data("Report", 7, RowNo, 0, frm.txt)
            NextTab(frm.FieldNo)
        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorRunReport_" & System.Reflection.MethodBase.GetCurrentMethod().Name() & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub AddLookupSelection(ByVal RowNo As Integer)
        Try
            Dim xtp As New DevExpress.XtraTab.XtraTabPage
            Dim LookupForm As New frmReportGeneratorBuildLookupForm
            LookupForm.Label_1 = dms.get_data("FieldList", 1, RowNo, 0)
            ' The lookup file is set only when the field list names one, leaving the builder's own
            ' default otherwise.
            If dms.get_data("FieldList", 4, RowNo, 0) <> "" Then
                LookupForm.LookupFileName = dms.get_data("FieldList", 4, RowNo, 0)
            End If
            LookupForm.LookupItemName = dms.get_data("FieldList", 3, RowNo, 0)
            LookupForm.FieldNo = RowNo
            AddHandler LookupForm.Add, AddressOf Me.AddSelectionLookupEvent

            LookupForm.MakeContained(xtp)
            xtp.Tag = RowNo
            xtp.Text = dms.get_data("FieldList", 1, RowNo, 0)
            TabControl1.TabPages.Add(xtp)
        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorRunReport_" & System.Reflection.MethodBase.GetCurrentMethod().Name() & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub AddSelectionLookupEvent(ByVal frm As frmReportGeneratorBuildLookupForm)
        Try
            ' Same write-back as the text event, with the lookup result as selection kind and its
            ' text as the value.
            Dim Rowno As Integer = dms.locate("Report", frm.FieldNo, 5, 0)
            dms.set_data("Report", 5, Rowno, 0, frm.FieldNo)
            dms.set_data("Report", 6, Rowno, 0, frm.Result)
            dms.set_data("Report", 7, Rowno, 0, frm.Txt)
            frm.RunTime = True
            NextTab(frm.FieldNo)
        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorRunReport_" & System.Reflection.MethodBase.GetCurrentMethod().Name() & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub AddDateSelection(ByVal RowNo As Integer)
        Try
            Dim xtp As New DevExpress.XtraTab.XtraTabPage
            Dim DateForm As New frmReportGeneratorBuildDateForm
            DateForm.Label = dms.get_data("FieldList", 1, RowNo, 0)
            DateForm.RunTime = True
            DateForm.FieldNo = RowNo

            AddHandler DateForm.Add, AddressOf Me.AddSelectionDateEvent
            DateForm.MakeContained(xtp)
            xtp.Tag = RowNo
            xtp.Text = dms.get_data("FieldList", 1, RowNo, 0)
            TabControl1.TabPages.Add(xtp)
        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorRunReport_" & System.Reflection.MethodBase.GetCurrentMethod().Name() & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub AddSelectionDateEvent(ByVal frm As frmReportGeneratorBuildDateForm)

        Try
            Dim RowNo As Integer = dms.locate("Report", frm.FieldNo, 5, 0)
            dms.set_data("Report", 5, RowNo, 0, frm.FieldNo)
            ' For dates, field 6 holds the start date and field 7 the end date, rather than a kind
            ' and a value.
            dms.set_data("Report", 6, RowNo, 0, frm.DateFrom)
            dms.set_data("Report", 7, RowNo, 0, frm.DateTo)
            NextTab(frm.FieldNo)
        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorRunReport_" & System.Reflection.MethodBase.GetCurrentMethod().Name() & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Walks the prompt pages in order, skipping the report tab. Finding the page tagged with
    ''' FieldNo sets FindNext, and the following prompt page is then selected and the flag reset.
    ''' With pages tagged 4 and 9, answering 4 selects 9; answering 9 leaves the flag set after the
    ''' loop, so the report runs.
    ''' </summary>
    Private Sub NextTab(ByVal FieldNo As Integer)
        Try
            Dim FindNext As Boolean
            For Each xtp As DevExpress.XtraTab.XtraTabPage In TabControl1.TabPages
                If Not xtp Is tabReport Then

                    If FindNext = True Then
                        TabControl1.SelectedTabPage = xtp
                        FindNext = False

                    Else
                        If xtp.Tag = CStr(FieldNo) Then
                            FindNext = True
                        End If
                    End If
                End If
            Next

            If FindNext = True Then
                RunReport()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorRunReport_" & System.Reflection.MethodBase.GetCurrentMethod().Name() & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tabReport_Click(sender As System.Object, e As System.EventArgs) Handles tabReport.Click

    End Sub

    Private Sub btnClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub btnExoprt_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExoprt.ItemClick
        rptReport.ExportCsv()
    End Sub

    Private Sub btnPrint_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrint.ItemClick
        rptReport.Print("")
    End Sub

    Private Sub rptReport_PopulateComplete(Sender As DorleVo.DmsReport) Handles rptReport.PopulateComplete
        Try
            rpMailshot.Visible = False
            ' The mailshot page is shown only when the populated results include a Customer_Id
            ' column.
            If Not IsNothing(rptReport.Columns("Customer_Id", Sender.Row)) Then
                rpMailshot.Visible = True
            End If
        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorRunReport_" & System.Reflection.MethodBase.GetCurrentMethod().Name() & " - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnMailshot_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnMailshot.ItemClick
        PrintLetters()
    End Sub

    Private Sub PrintLetters()
        Try
            ' The user picks a letter template stored on the server; its name goes into field 2 of
            ' the request record.
            Dim Wm As New WordMerge, Letter As String


            Letter = Wm.ChooseLetterFileOnServer("", Nothing)

            dms.CreateRecordOnly("Letters")
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, "")
            dms.set_data("tmp", 2, 0, 0, Letter)
            dms.set_data("tmp", 3, 0, 0, dmsuser.StaffNo)

            For Each row As DataRow In rptReport.DataSource.Table.Rows
                ' Position -1 appends, so field 5 collects one Customer_Id for each row of the
                ' report's data table, in row order.
                dms.set_data("tmp", 5, -1, 0, row("Customer_Id"))
            Next

            ' The server program returns the merged letter data, which WordMerge then prints.
            dms.set_record("Letters", dms.CallProg("WIN.MAILSHOT.SEND.LETTER", dms.get_record("tmp")))
            Wm.PrintLetters(dms.get_record("Letters"))
        Catch ex As Exception
            WriteDiagnostics("frmReportGeneratorRunReport_" & System.Reflection.MethodBase.GetCurrentMethod().Name() & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
