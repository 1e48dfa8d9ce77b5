' A product maintenance form that edits one part by placing a shared inner product-maintenance
' form inside its group tab. A part code can be passed to the constructor, typed in, or chosen by
' search. In each case it is loaded through the inner form into the "Part" record, and the code
' entry stays locked until Save. Save writes the record back through the inner form and resets
' both. Loading also fills a twelve-month bar chart, the audit tab requests an audit report once
' per loaded part, and label printing reads fields from the same record.
Imports DorleVo
Imports DmsObjects

Public Class frmRetailShopProductMaintenance
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Created with the outer form and kept for its lifetime, so the Part it loads stays in it
    ''' until Save hands the edited record back.
    ''' </summary>
    Private _frmRetailProductMaintenance As frmRetailProductMaintenance = New frmRetailProductMaintenance()
    Private _partNo As String
    ''' <summary>
    ''' Stops the audit report from being requested again each time the audit tab is reselected;
    ''' Save clears it so the next part gets its own report.
    ''' </summary>
    Private _isAuditPopulated As Boolean = False


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Loads the part before the Load event runs, so the inner form is placed into tabGroup only
    ''' after its part is already loaded.
    ''' </summary>
    Public Sub New(ByVal productCode As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Part")
        dms.data("Part") = productCode
        LoadPart()

    End Sub

    Private Sub FrmRetailShopProductMaintenance_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            _frmRetailProductMaintenance.SaveButtonVisible = True
            _frmRetailProductMaintenance.MakeContained(tabGroup)
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopProductMaintenance_frmRetailShopProductMaintenance_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        LoadPart()
    End Sub

    Private Sub LoadPart()
        Try
            _partNo = dms.data("Part")
            _frmRetailProductMaintenance.LoadPart(_partNo)
            dms.record("Part") = _frmRetailProductMaintenance.Part
            ' An empty field 2 after loading counts as an unknown code: the entry is cleared, the
            ' record reset and focus returned so the user can try again without the controls being
            ' locked.
            If dms.data("Part", 2) = "" Then
                clsDmsData.DmsMsgbox("Invalid Product Code!", MsgBoxStyle.Exclamation, "Invailid Product")
                dms.data("Part", 1) = ""
                dms.resetrecord("Part")
                _partNo = ""
                DmsTextBox1.Focus()
                DmsTextBox1.Select()
                Exit Sub
            End If
            DmsTextBox1.Enabled = False
            btnSearch.Enabled = False
            btnSave.Enabled = True

            Dim monthCount As Integer
            ' The chart starts at the month after the current one and wraps past 12. For example,
            ' in November it reads months 12, 1, 2 … 11, so the last bar is the current month; in
            ' December, 13 becomes 1.
            Dim performanceDateMonth As Integer = Now.Month + 1
            Dim thisMonth As Integer
            If performanceDateMonth = 13 Then
                performanceDateMonth = 1
            End If
            thisMonth = Now.Month


            Dim historyData(11) As Long
            For monthCount = 1 To 12
                Try
                    ' Each bar reads field 38 at that month's position; if the read fails, the bar
                    ' keeps its default zero.
                    historyData(monthCount - 1) = dms.data("Part", 38, performanceDateMonth)
                Catch ex As Exception

                End Try
                performanceDateMonth += 1
                If performanceDateMonth > 12 Then performanceDateMonth = 1
            Next
            Try
                BarHistory.Data = historyData
            Catch ex As Exception

            End Try
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopProductMaintenance_LoadPart - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            Using frmSearch As New frmSearchPart()

                If frmSearch.ShowDialog() = DialogResult.OK Then
                    dms.data("Part") = frmSearch.PartNo
                    LoadPart()
                End If
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopProductMaintenance_btnSearch_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Save()
    End Sub

    Private Sub Save()
        Try
            ' The inner form must receive the edited record before its Save, or it would save the
            ' record as it was loaded.
            _frmRetailProductMaintenance.Part = dms.record("Part")
            _frmRetailProductMaintenance.Save()
            dms.resetrecord("Part")
            _frmRetailProductMaintenance.ResetPart()
            DmsTextBox1.Enabled = True
            btnSearch.Enabled = True
            btnSave.Enabled = False
            _partNo = ""
            dms.RefreshControls()
            dms.RefreshControls()
            TabControl1.SelectedTabPage = tabGroup
            _isAuditPopulated = False
            DmsTextBox1.Focus()
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopProductMaintenance_Save - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnPrintBarCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintBarCode.Click
        Try
            Dim supCatNo As String
            ' The catalogue number on the label comes from field 4, then field 1, then the loaded
            ' part number, taking the first that is not empty.
            If dms.data("Part", 4) <> "" Then
                supCatNo = dms.data("Part", 4)
            Else
                supCatNo = dms.data("Part", 1)
            End If
            If supCatNo = "" Then supCatNo = _partNo
            Dim QtyLabels As String = dms.datanumeric("Part", 32)
            QtyLabels = dms.InputBox("Qty of Labels", "Label Print", QtyLabels)
            ' Blank, non-numeric or zero answers cancel printing silently. The IsNumeric check
            ' comes first so the comparison with 1 never converts bad text.
            If Not IsNumeric(QtyLabels) OrElse QtyLabels < 1 Then Exit Sub

            Dim pars As String() = Parts.GetBarcodePars(dmsuser.BranchNo)
            ' Branch barcode parameters with one element or none use the short overload. Otherwise
            ' the parameters are passed, along with User.Diag when it is set.
            If pars.Length <= 1 Then
                Parts.PrintBarCode(dms.data("Part"), supCatNo,
                                       dms.data("Part", 30),
                                       dms.datamr2("Part", 6),
                                          QtyLabels,
                                       dms.data("Part", 2))
            Else
                If IsNothing(User.Diag) Then
                    Parts.PrintBarCode(dms.data("Part"), supCatNo,
                                           dms.data("Part", 30),
                                           dms.datamr2("Part", 6),
                                              QtyLabels,
                                           dms.data("Part", 2), pars, Nothing)
                Else
                    Parts.PrintBarCode(dms.data("Part"), supCatNo,
                                           dms.data("Part", 30),
                                           dms.datamr2("Part", 6),
                                              QtyLabels,
                                           dms.data("Part", 2), pars, User.Diag)
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopProductMaintenance_btnPrintBarCode_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl1.SelectedPageChanged
        ' Requests the report only for a loaded part, on the first visit to the audit tab after
        ' that part was loaded.
        If TabControl1.SelectedTabPage.Name = "tabAudit" And Not _isAuditPopulated And _partNo <> "" Then
            _isAuditPopulated = True
            dms.CreateRecordOnly("tmpAudit")
            ' The request record carries the part code, the user's branch in field 2 and, in field
            ' 3, 365 less than clsDmsData.Date().
            dms.data("tmpAudit") = dms.data("Part")
            dms.data("tmpAudit", 2) = dmsuser.BranchNo
            dms.data("tmpAudit", 3) = clsDmsData.Date() - 365
            rptAudit.PopulateCallAsync("WIN.PARTS.AUDIT.REPORT", dms.record("tmpAudit"), False)
        End If
    End Sub

    Private Sub RptAudit_RowSelected(ByVal RowNo As Integer) Handles rptAudit.RowSelected
        Dim transactionType As String

        transactionType = rptAudit.Item(RowNo, 10)
        ' Column 10 holds a type code: "3" opens an invoice and "2" a goods-in document, both
        ' looked up by column 0. Any other code does nothing.
        Select Case transactionType
            Case "3"
                Dim func As New Functions()
                func.GetDocument("INVOICE", rptAudit.Item(RowNo, 0), True, dmsuser.BranchNo,, 5)
            Case "2"
                Dim func As New Functions()
                func.GetDocument("GOODSIN", rptAudit.Item(RowNo, 0), True, dmsuser.BranchNo,, 5)
        End Select
    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' The min and max stock fields appear only while field 34 is "3", and are hidden for
            ' every other value.
            If dms.data("Part", 34) = "3" Then
                lblMaxStock.Visible = True
                lblMinStock.Visible = True
                txtMaxStock.Visible = True
                txtMinStock.Visible = True
            Else
                lblMaxStock.Visible = False
                lblMinStock.Visible = False
                txtMaxStock.Visible = False
                txtMinStock.Visible = False
            End If
        Catch ex As Exception
            WriteDiagnostics("frmRetailShopProductMaintenance_DmsLookup1_DmsChanged - Error: " & ex.Message)
        End Try
    End Sub

End Class
