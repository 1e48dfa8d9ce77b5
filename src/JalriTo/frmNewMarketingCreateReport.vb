' Lets the user choose which fields appear in a marketing list report, then run, print, export,
' email or save that choice as a template. Fields start in the FieldsReport grid, which is filled
' from the server, and move one row at a time into tableReportedFields when selected. Selecting a
' reported row sends it back. CreateRecForSaving turns the reported table into the SaveData
' record, and the run, email and save-template paths each rebuild it first so they use the current
' selection. Loading a template refills both grids and then replays the stored field names through
' AddRow.
Option Strict Off
Option Explicit On

Imports TalvoTia.frmDmsBase
Imports DorleVo.clsDmsData

Public Class frmNewMarketingCreateReport
    Inherits TalvoTia.frmDmsBase
    
    ''' <summary>
    ''' List number given to the constructor; it becomes attribute 1 of SaveData and appears in the
    ''' print heading and the email subject.
    ''' </summary>
    Private _ListNo As String
    Private _AvailableFieldsCurrentRow As Integer
    Private _ReportedFieldsCurrentRow As Integer
    Dim fieldSelect As String = ""

    Public Sub New(ByVal ListNo As String)

        ' This call is required by the designer.
        InitializeComponent()
        _ListNo = ListNo

    End Sub
   

    Private Sub tableAvailableFields_RowClick(ByVal RowNo As Integer)
        Try
            _AvailableFieldsCurrentRow = RowNo
            _ReportedFieldsCurrentRow = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.tableAvailableFields_RowClick - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Stores the clicked reported row and zeroes the other marker, so only one of the two
    ''' current-row markers is nonzero after a click.
    ''' </summary>
    Private Sub tableReportedFields_RowClick(ByVal RowNo As Integer) Handles tableReportedFields.RowClick
        Try
            _ReportedFieldsCurrentRow = RowNo
            _AvailableFieldsCurrentRow = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.tableReportedFields_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Copies columns 0 and 1 of the chosen available row into the reported table, then deletes it
    ''' from FieldsReport so a field cannot be listed in both grids.
    ''' </summary>
    Private Sub AddRow(RowNo As Integer)
        Try
            Dim Source As String = FieldsReport(RowNo, 0)
            tableReportedFields.AddRow({FieldsReport(RowNo, 0), FieldsReport(RowNo, 1)})
            FieldsReport.DeleteRow(RowNo)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.AddRow - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tableAvailableFields_RowSelected(ByVal RowNo As Integer)
        Try
            AddRow(RowNo)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.tableAvailableFields_RowSelected - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub tableReportedFields_RowSelected(ByVal RowNo As Integer) Handles tableReportedFields.RowSelected
        Try
            RemoveRow(RowNo)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.tableReportedFields_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Moves a reported row back by reading its hidden identifier (column 1) and name (column 2)
    ''' before deleting it. It is appended at the end of FieldsReport, so the original list order is
    ''' not restored.
    ''' </summary>
    Private Sub RemoveRow(rowno As Integer)
        Try
            Dim ItemFieldName As String = tableReportedFields.data(rowno, 1, 1)
            Dim ItemFieldValue As String = tableReportedFields.data(rowno, 2, 1)
            tableReportedFields.DeleteRow(rowno)
            FieldsReport.AddRow({ItemFieldName, ItemFieldValue})
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.RemoveRow - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds SaveData from the current selection, starts the server report fill without waiting
    ''' for it, and switches to the report tab.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.click
        Try
            CreateRecForSaving()
            DmsReport1.PopulateCallAsync("WIN.MAILSHOT.PRINT.LIST", dms.record("SaveData"), False)
            TabControl1.SelectedTabPage = tabReport
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.btnOK_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.mnuExit_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub mnuPrint_Click(sender As Object, e As EventArgs) Handles mnuPrint.Click
        Try
            ' The heading is set just before printing, so every print carries the list number.
            DmsReport1.Heading = "Marketing Campaign Report - " & _ListNo
            DmsReport1.Print()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.mnuPrint_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub mnuExportCsv_Click(sender As Object, e As EventArgs) Handles mnuExportCsv.Click
        Try
            DmsReport1.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.mnuExportCsv_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tabDesign_Click(sender As Object, e As EventArgs) Handles tabDesign.Click

    End Sub

    ''' <summary>
    ''' Passes column 0 of the selected report row to Customer.DisplayCustomer.
    ''' </summary>
    Private Sub DmsReport1_RowSelected(RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            Dim cust As New Customer
            cust.DisplayCustomer(DmsReport1(RowNo, 0))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.DmsReport1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles btnEmailReport.Click
        Try
            CreateRecForSaving()
            dms.CreateRecordOnly("tmpJob")
            ' The job string holds the program name, the user's email and a subject, separated by
            ' VM, followed by AM and the whole SaveData string. The server call receives it
            ' instead of filling DmsReport1 locally.
            dms.record("tmpJob").StringVal = "WIN.MAILSHOT.PRINT.LIST" & VM & dmsUser.Email & VM & "Report from Marketing Campaign " & _ListNo & AM & dms.record("SaveData").StringVal
            dms.CallProg("WIN.REPORT.POPULATE.EMAIL", dms.record("tmpJob"))

            DmsMsgbox("Email of report will be sent to " & dmsUser.Email, MsgBoxStyle.Information, "Campaign Report")
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.dmsbutton1_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSaveTemplate_Click(sender As Object, e As EventArgs) Handles btnSaveTemplate.Click
        Dim Savetemp As New frmNewMarketingTemplatename
        Savetemp.ShowDialog()
        If Savetemp.DialogResult = Windows.Forms.DialogResult.OK Then
            CreateRecForSaving()
            dms.CreateRecordOnly("NewTemplate")
            ' Attribute 1 of the template is attribute 2 of SaveData, the ordered list of field
            ' identifiers. Attributes 2 and 3 add the name and the branch.
            dms.set_data("NewTemplate", 1, 0, 0, dms.get_data("SaveData", 2, 0, 0))
            dms.set_data("NewTemplate", 2, 0, 0, Savetemp.TemplateName)
            dms.set_data("NewTemplate", 3, 0, 0, dmsUser.BranchNo)
            dms.CallProg("WIN.MARKETING.SAVE.TEMPLATE", dms.record("NewTemplate"))
        Else
            DmsMsgbox("You need to insert Template Name!")
        End If
        ' The dialog is disposed on both branches, since a form shown with ShowDialog is not
        ' disposed when it closes.
        Savetemp.Dispose()
        Savetemp = Nothing
    End Sub

    ''' <summary>
    ''' A RowSelected2 on the available grid records the field's column 0 value and moves the row
    ''' into the report.
    ''' </summary>
    Private Sub FieldsReport_RowSelected2(rowNo As Integer) Handles FieldsReport.RowSelected2
        fieldSelect = FieldsReport(rowNo, 0)
        AddRow(rowNo)
    End Sub

    ''' <summary>
    ''' SaveData attribute 2 gets one value per reported row, in table order. For example, two
    ''' reported rows with identifiers 5 and 9 give values 1 and 2 as 5 and 9.
    ''' </summary>
    Private Sub CreateRecForSaving()
        Try
            dms.CreateRecordOnly("SaveData")
            dms.set_data("SaveData", 1, 0, 0, _ListNo)
            For i = 1 To tableReportedFields.RowCount
                dms.set_data("SaveData", 2, i, 0, tableReportedFields.data(i, 1, 1))
            Next

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.CreateRecForSaving - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets both grids, asks the server for the template at the dialog's Position for this
    ''' branch, then moves each stored field name across in the stored order.
    ''' </summary>
    Private Async Sub btnLoadTemplate_Click(sender As Object, e As EventArgs) Handles btnLoadTemplate.Click
        Try
            Using loadtemp As New frmNewMarketingLoadReportTemplate
            loadtemp.ShowDialog()
            If loadtemp.DialogResult = Windows.Forms.DialogResult.OK Then
                Await populateFields()
                dms.CreateRecordOnly("Load")
                dms.set_data("Load", 1, 0, 0, "2")
                dms.set_data("Load", 2, 0, 0, dmsUser.BranchNo)
                dms.set_data("Load", 3, 0, 0, loadtemp.Position)
                tableReportedFields.ClearTable()
                ' The reply replaces the Load record, so attribute 1 then holds the template's
                ' field names, not the request values.
                dms.record("Load") = dms.CallProg("WIN.MARKETING.LOAD.REPORT.TEMPLATE", dms.record("Load"))
                For y = 1 To dms.Dcount("Load", 1)
                    Dim Itemname As String = dms.data("Load", 1, y)
                    ' Matches on FieldsReport column 0, which is the same value that
                    ' CreateRecForSaving saved as the identifier. A name with no match is skipped
                    ' without notice.
                    For x = 0 To FieldsReport.Splits(0).Rows.Count - 1
                        If FieldsReport(x, 0) = Itemname Then
                            AddRow(x)
                            ' AddRow deletes row x and shifts the rows after it, so the search
                            ' stops at the first match rather than continuing with stale indexes.
                            Exit For
                        End If
                    Next
                Next
            End If
            End Using

        Catch ex As Exception
            WriteDiagnostics("Error in :" & ex.Message)
        End Try

    End Sub

    Private Async Sub frmNewMarketingCreateReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Await populateFields()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.frmNewMarketingCreateReport_Load - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Called on load, reset and template load, so each of these also empties the reported table.
    ''' </summary>
    Private Async Function populateFields() As Task
        Try
            ' The field-list call takes a record with a single empty attribute as its argument.
            dms.set_data("nothing", 1, 0, 0, "")
            Await FieldsReport.PopulateCallAsync("MAILSHOT.LISTING.FIELDS", dms.record("nothing"))
            With tableReportedFields
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "#"
                ' Column 1 holds the field identifier with zero width, so it is hidden but still
                ' read by CreateRecForSaving. Column 2 shows the name.
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Field Name"
                .ColWidth(2) = 80
                .resizeTable()
            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.populateFields - Error: " & ex.Message)
        End Try

    End Function

    ''' <summary>
    ''' Reset refetches the available fields and clears the selection, returning every field to the
    ''' available grid.
    ''' </summary>
    Private Async Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        Try
            Await populateFields()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingCreateReport.btnReset_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
