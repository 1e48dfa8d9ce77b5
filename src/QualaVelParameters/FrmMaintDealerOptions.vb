' Maintains dealer-fitted option pages. The left table lists page names from the PageList record
' held by dms. Clicking a page loads that page's options into the right table, and selecting a row
' opens an edit dialog. _PageNo carries the current page between loading, adding and editing
' options. A CSV import passes the parsed rows to the repository and then redraws the page list.
Imports System.IO
Imports CsvHelper
Imports CsvHelper.Configuration
Imports DorleVo

Public Class FrmMaintDealerOptions
    Private ReadOnly _dealerOptionRepository As IDealerOptionRepository
    ''' <summary>
    ''' Row number of the page last loaded, which is also the key suffix for its record. It stays 0
    ''' until a page is chosen, and btnAddAccessory_Click checks for that.
    ''' </summary>
    Private _PageNo As Integer

    Public Sub New()
        InitializeComponent()

        _dealerOptionRepository = New DealerOptionRepository

        Call PopulatePageList()
    End Sub

    Private Sub PopulatePageList()
        Try
            ' The list is read only when no PageList record is held yet, so later calls reuse it.
            ' That is why btnAdd_Click replaces the held record before calling this.
            If dms.RecordExists("PageList") = False Then dms.createrecord("PageList", "MODEL.DATA", "DEALER.OPTION.TABLES")

            With tablePage
                .ClearTable()

                .Cols = 1

                .ColHeaderDesc(1) = "Dealer Fitted Options"
                .ColWidth(1) = .Width

            End With

            Dim DcountPageList As Integer = dms.Dcount("PageList")

            ' Each value of attribute 1 becomes one row, so table row n matches value n.
            ' tablePage_RowSelected and populatePage depend on that match.
            For PageCount = 1 To DcountPageList
                tablePage.AddRow(New String() {dms.Data("PageList", 1, PageCount)})
            Next

        Catch ex As System.Exception
            Call WriteDiagnostics($"QualaVelParameters.frmMaintDealerOptions.PopulatePageList - Error: {ex.Message}")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub tablePage_RowClick(ByVal RowNo As Integer) Handles tablePage.RowClick
        Try
            Call populatePage(RowNo)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintDealerOptions.tablePage_RowClick - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub populatePage(pRowNo As Integer)
        Try
            Dim DcountPage As Integer

            _PageNo = pRowNo
            ' Row 1 uses a record keyed from the first two dot-separated parts of the Model id;
            ' for example, id "A.B.C" gives "A.B.D.OPTS". Any other row N uses "D.OPTS.TABLE.N".
            If Not pRowNo = 1 Then
                dms.createrecord("Page", "MODEL.DATA", "D.OPTS.TABLE." & CStr(pRowNo))

            Else
                Try
                    Dim IdParts As String() = dms.Id("Model").Split(CChar("."))
                    dms.createrecord("Page", "MODEL.DATA", IdParts(0) & "." & IdParts(1) & ".D.OPTS")
                Catch
                    ' If the Model id has fewer than two parts or the read fails, an empty Page
                    ' record is made so the table still draws with no rows.
                    dms.CreateRecordOnly("Page")
                End Try

            End If

            DcountPage = dms.Dcount("Page")

            With tableOptions
                .ClearTable()

                .Cols = 6

                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 200
                .ColHeaderDesc(2) = "Price"
                .ColWidth(2) = 70
                .ColJustification(2) = HorizontalAlignment.Right
                .ColHeaderDesc(3) = "VAT Code"
                .ColWidth(3) = 120
                .ColJustification(3) = HorizontalAlignment.Left
                .ColHeaderDesc(4) = "Cost"
                .ColWidth(4) = 70
                .ColJustification(4) = HorizontalAlignment.Right
                .ColHeaderDesc(5) = "Nominal"
                .ColWidth(5) = 70
                .ColHeaderDesc(6) = "Commission"
                .ColWidth(6) = 50
                .ColJustification(6) = HorizontalAlignment.Right

                .resizeTable()

            End With

            For OptCount = 1 To DcountPage
                Dim Desc As String
                ' Despite its name, Desc holds the price for column 2. When attribute 17 is
                ' filled, that VAT-inclusive figure is shown with a suffix; otherwise attribute 2
                ' is used.
                If dms.Data("Page", 17, OptCount, 0) <> "" Then
                    Desc = dms.datamr2("Page", 17, OptCount, 0) & " (inc vat)"
                Else
                    Desc = dms.datamr2("Page", 2, OptCount, 1)
                End If
                ' Columns are filled from attribute 1, the price, the VAT lookup of attribute 4,
                ' attribute 3, attribute 11 and attribute 12, in the header order set above.
                tableOptions.AddRow(New String() {dms.Data("Page", 1, OptCount, 0), Desc,
                                                  VatCode(CStr(dms.datanumeric("Page", 4, OptCount, 0))),
                                                  dms.datamr2("Page", 3, OptCount, 1), dms.Data("Page", 11, OptCount, 0), dms.datamr2("Page", 12, OptCount, 0)})
            Next

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintDealerOptions.populatePage - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' As the Default property, it also answers when the form is indexed by a string. The company's
    ''' VAT-rate record is loaded once, falling back to the general record when attribute 1 is
    ''' empty. A non-zero numeric rate is used as a value position; for example, "2" returns the
    ''' second value.
    ''' </summary>
    Default Friend ReadOnly Property VatCode(ByVal Rate As String) As String
        Get
            Dim Code As String
            If dms.RecordExists("Vat") = False Then
                dms.createrecord("Vat", "PARAMETERS", "VAT.RATES." & CStr(TalvoTia.frmDmsBase.dmsuser.CompanyNo))
                If dms.Data("Vat", 1, 0) = "" Then dms.createrecord("Vat", "PARAMETERS", "VAT.RATES")
            End If
            ' A rate of "0" or any non-numeric text returns "0.00" without reading the record.
            If Rate = "0" Or Not IsNumeric(Rate) Then
                Code = "0.00"
            Else
                Code = dms.Data("Vat", 1, CInt(Rate))
            End If
            Return Code
        End Get
    End Property


    Private Sub frmDealerOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If dms.hasLicence("VAP") Then
                btnVAP.Enabled = True
            Else
                btnVAP.Enabled = False
            End If
            ' The constructor has already filled the list; this call repeats it when the form
            ' loads.
            Call PopulatePageList()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintDealerOptions.frmDealerOptions_Load - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddPage.Click
        Try

            Dim PageName As String

            PageName = dms.InputBox("Name", "Enter Name of New Dealer Option Page", "")
            ' An empty answer, including a cancelled prompt, adds nothing.
            If PageName = "" Then Exit Sub
            ' The page list is read with a lock so that appending the name does not overwrite a
            ' concurrent change.
            dms.createrecord("Page", "MODEL.DATA", "DEALER.OPTION.TABLES", clsDmsData.ReadAction.ReadLock)
            dms.Data("Page", 1, -1) = PageName

            dms.WriteRecord("Page")
            ' Replacing the held PageList with the written record makes PopulatePageList show the
            ' new name without reading it again.
            dms.record("PageList") = dms.record("Page")
            ' The new name is the last value, so its row number equals the value count.
            _PageNo = dms.Dcount("Page")
            populatePage(_PageNo)
            Call PopulatePageList()

        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintDealerOptions.btnAdd_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub UpdateOption(pOptionNo As Integer)
        Try
            ' For a new option, pOptionNo is one past the current count. The page is reloaded
            ' after the dialog closes so that edits appear.
            Dim UpdateForm As New frmMaintUpdateDealerOption(CStr(_PageNo), pOptionNo, False)

            UpdateForm.ShowDialog()
            UpdateForm.Dispose()
            Call populatePage(_PageNo)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintDealerOptions.UpdateOption - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddAccessory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddAccessory.Click
        Try
            ' Nothing happens until a page has been loaded.
            If Not _PageNo = 0 Then
                UpdateOption(dms.Dcount("Page") + 1)
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintDealerOptions.btnAddAccessory_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tableOptions_RowSelected(ByVal RowNo As Integer) Handles tableOptions.RowSelected
        Try
            UpdateOption(RowNo)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintDealerOptions.tableOptions_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAnalysisCodes_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAnalysisCodes.Click
        Try
            Dim analysisCodeForm = New frmDealerOptionAnalysisCodes(False)
            analysisCodeForm.ShowDialog()
            analysisCodeForm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintDealerOptions.btnAnalysisCodes_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tablePage_RowSelected(ByVal RowNo As Integer) Handles tablePage.RowSelected
        Try
            ' The list is read again with a lock before renaming, so the write starts from the
            ' stored values.
            dms.createrecord("PageList", "MODEL.DATA", "DEALER.OPTION.TABLES", clsDmsData.ReadAction.ReadLock)
            Dim PageName As String = dms.InputBox("Name", "Enter Page Description (prefix with ""*"" to remove from display)", dms.Data("PageList", 1, RowNo))
            dms.Data("PageList", 1, RowNo) = PageName

            dms.WriteRecord("PageList")
            Call PopulatePageList()
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmMaintDealerOptions.tablePage_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnVAP_Click(sender As Object, e As EventArgs) Handles btnVAP.Click
        Dim vap As Form = New frmAddVAP()

        vap.ShowDialog()

        ' The options are redrawn only when the dialog reports OK.
        If vap.DialogResult = DialogResult.OK Then
            Call populatePage(_PageNo)
        End If
        vap.Dispose()
    End Sub

    Private Async Sub BtnImportOptions_Click(sender As Object, e As EventArgs) Handles BtnImportOptions.Click

        ' The import runs only if the user confirms the warning; any other answer leaves the data
        ' as it is.
        If clsDmsData.DmsMsgbox("Please note that the only allowed vat codes are 'Q' for qualifying and 'Z' for non qualifying." & vbNewLine &
                      "All other values will result in the option being rejected.", MsgBoxStyle.OkCancel, "Warning!") = MsgBoxResult.Ok Then
            Try
                Await ImportDealerOptionsAsync()
            Catch ex As Exception
                WriteDiagnostics("QualaVelParameters.frmMaintDealerOptions.BtnImportOptions_Click - Error: " & ex.Message)
            End Try
        End If
    End Sub

    Private Async Function ImportDealerOptionsAsync() As Task
        With XtraOpenFileDialog1
            .Multiselect = False
            .DefaultExt = "csv"
            If .ShowDialog() <> DialogResult.OK Then
                Exit Function
            End If
        End With

        ' FileShare.ReadWrite lets the file open even while another program holds it open for
        ' writing.
        Using fs = File.Open(XtraOpenFileDialog1.FileName, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Using streamReader As TextReader = New StreamReader(fs)
                Using reader = New CsvReader(streamReader, System.Globalization.CultureInfo.CurrentCulture)
                    ' Clearing these handlers stops CsvHelper from throwing on unmatched headers
                    ' or missing fields. Absent columns then leave the model properties at their
                    ' defaults.
                    reader.Configuration.HeaderValidated = Nothing
                    reader.Configuration.MissingFieldFound = Nothing
                    reader.Configuration.TrimOptions = TrimOptions.Trim
                    ' Lowercasing before matching makes header names match the model properties
                    ' regardless of case.
                    reader.Configuration.PrepareHeaderForMatch = Function(header, index) header.ToLower()
                    ' ToList reads the whole file before anything is passed to the repository.
                    Dim records = reader.GetRecords(Of DealerOptionModel)().ToList()
                    Await _dealerOptionRepository.ImportDealerOptionsAsync(records)
                    ' Only the page list is redrawn; the options table keeps its earlier rows
                    ' until a page is clicked again.
                    PopulatePageList()
                    Me.Refresh()
                End Using
            End Using
        End Using
    End Function
End Class
