''' <summary>
''' Pages through a report one record at a time, showing each record as an embedded, borderless
''' vehicle sales analysis form in a panel above a one-row summary table. Load runs SetupProfitForm
''' first, which sets the table headers, takes the record count from the report's first split and
''' fills _loadedForms with one empty slot per row. It then moves to SelectedRow if one was given
''' and renders. GetItemRow is the rendering path for load and for every navigation button: it wraps
''' the current report item in a RecordInfo, builds that row's analysis form on the first visit and
''' reuses the cached form afterwards. Closing disposes every cached form.
''' </summary>
Public Class frmVehicleSalesAnalysisCollection
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Zero-based row to open at; the default -1 means start at the first record. It is read only
    ''' in Load, so it must be set before the form is shown.
    ''' </summary>
    Public SelectedRow As Integer = -1
    Public Report As DorleVo.DmsReport

    ''' <summary>
    ''' Zero-based index of the record on screen, shared by GetItemRow and the navigation handlers.
    ''' </summary>
    Dim _row As Integer = 0
    Dim _maxRec As Integer = 0
    ''' <summary>
    ''' Set when SetupProfitForm fails, after which AddNewForm refuses to build any analysis form.
    ''' </summary>
    Dim _errorOnLoad As Boolean = False
    ''' <summary>
    ''' One slot per report row, Nothing until that row is first displayed, then holding its
    ''' analysis form for reuse.
    ''' </summary>
    Dim _loadedForms As ArrayList


#Region " Data records"

    ''' <summary>
    ''' Read-only view of one report item, taking each field by column position from the item's
    ''' Row.ItemArray; GetItemRow disposes it at the end of each render.
    ''' </summary>
    Private Class RecordInfo
        Inherits TalvoTia.frmDmsBase

        Private _stockNo As String = String.Empty
        Private _description As String = String.Empty
        Private _objData As Object

        ''' <summary>
        ''' Values are column positions in ItemArray, not sequential ids; positions 14 to 18, 20 and
        ''' 21 are not read by this class.
        ''' </summary>
        Enum ReportFields
            stk = 0
            branch = 1
            make = 2
            model = 3
            reg = 4
            newused = 5
            type = 6
            cust = 7
            salesman = 8
            orddate = 9
            duedate = 10
            pdi = 11
            invdate = 12
            deldate = 13
            supplier = 19
            boughtby = 22
        End Enum

        ''' <summary>
        ''' Like every field property below, it returns the column's text, or an empty string when
        ''' ArrayData cannot read it.
        ''' </summary>
        Public ReadOnly Property BoughtBy() As String
            Get
                Return ArrayData(ReportFields.boughtby)
            End Get
        End Property

        Public ReadOnly Property Supplier() As String
            Get
                Return ArrayData(ReportFields.supplier)
            End Get
        End Property

        Public ReadOnly Property StockNumber() As String
            Get
                Return ArrayData(ReportFields.stk)
            End Get
        End Property

        Public ReadOnly Property Branch() As String
            Get
                Return ArrayData(ReportFields.branch)
            End Get
        End Property

        Public ReadOnly Property VehicleMake() As String
            Get
                Return ArrayData(ReportFields.make)
            End Get
        End Property

        Public ReadOnly Property VehicleModel() As String
            Get
                Return ArrayData(ReportFields.model)
            End Get
        End Property

        Public ReadOnly Property VehicleRegistrationNumber() As String
            Get
                Return ArrayData(ReportFields.reg)
            End Get
        End Property

        Public ReadOnly Property NewUsed() As String
            Get
                Return ArrayData(ReportFields.newused)
            End Get
        End Property

        Public ReadOnly Property VehicleType() As String
            Get
                Return ArrayData(ReportFields.type)
            End Get
        End Property


        Public ReadOnly Property Customer() As String
            Get
                Return ArrayData(ReportFields.cust)
            End Get
        End Property

        Public ReadOnly Property SalesPerson() As String
            Get
                Return ArrayData(ReportFields.salesman)
            End Get
        End Property

        Public ReadOnly Property OrderDate() As String
            Get
                Return ArrayData(ReportFields.orddate)
            End Get
        End Property

        Public ReadOnly Property DueDate() As String
            Get
                Return ArrayData(ReportFields.duedate)
            End Get
        End Property

        Public ReadOnly Property Pdi() As String
            Get
                Return ArrayData(ReportFields.pdi)
            End Get
        End Property

        Public ReadOnly Property InvoiceDate() As String
            Get
                Return ArrayData(ReportFields.invdate)
            End Get
        End Property

        Public ReadOnly Property DeliveryDate() As String
            Get
                Return ArrayData(ReportFields.deldate)
            End Get
        End Property

        ''' <summary>
        ''' Holds the summary built once in the constructor, e.g. customer C, reg R, make M and
        ''' model N give "Customer: C - Vehicle: R M N".
        ''' </summary>
        Public ReadOnly Property Description() As Object
            Get
                Return _description
            End Get
        End Property

        ''' <summary>
        ''' The item is stored before any field is read, because ArrayData works on _objData.
        ''' </summary>
        Sub New(ByVal DataItem As Object)
            MyBase.New()

            _objData = DataItem

            _stockNo = ArrayData(ReportFields.stk)
            GetDescription()

        End Sub

        ''' <summary>
        ''' Missing columns come back as empty strings, so the description is still built, only with
        ''' blank parts.
        ''' </summary>
        Private Sub GetDescription()
            Try

                Dim customer As String = ArrayData(ReportFields.cust)
                Dim regNo As String = ArrayData(ReportFields.reg)
                Dim Make As String = ArrayData(ReportFields.make)
                Dim model As String = ArrayData(ReportFields.model)

                _description = "Customer: " & customer & " - Vehicle: " & regNo & " " & Make & " " & model

            Catch ex As Exception
                WriteDiagnostics("QualaVel.Reports.frmVehicleSalesAnalysisCollection.GetDescription Error :" & ex.Message)
            End Try

        End Sub

        ''' <summary>
        ''' _objData is late-bound, so any failure returns String.Empty instead of throwing: a
        ''' missing Row member, a position outside ItemArray, or a Nothing value whose ToString
        ''' fails. A DBNull value also converts to an empty string.
        ''' </summary>
        Private Function ArrayData(ByVal Field As ReportFields) As String
            Try
                Return _objData.Row.ItemArray(Field).ToString()
            Catch
                Return String.Empty
            End Try
        End Function

    End Class

#End Region

#Region " Form Functions "

    ''' <summary>
    ''' The nine header labels and their order must match the nine values GetItemRow passes to
    ''' AddRow; the three date columns are centred.
    ''' </summary>
    Private Sub SetupProfitForm()
        Try

            If DmsTable1.Cols > 8 Then
                With DmsTable1
                    .ColHeaderDesc(1) = "Branch"
                    .ColHeaderDesc(2) = "New/Used"
                    .ColHeaderDesc(3) = "Type"
                    .ColHeaderDesc(4) = "Salesperson"
                    .ColHeaderDesc(5) = "Order Date"
                    .ColHeaderDesc(6) = "Invoice Date"
                    .ColHeaderDesc(7) = "Delivery Date"
                    .ColHeaderDesc(8) = "Supplier"
                    .ColHeaderDesc(9) = "Purchase By"

                    .ColJustification(5) = HorizontalAlignment.Center
                    .ColJustification(6) = HorizontalAlignment.Center
                    .ColJustification(7) = HorizontalAlignment.Center
                End With
            End If

            _maxRec = Report.Splits(0).Rows.Count
            _row = 0

            ' Pre-filling with Nothing is needed because an ArrayList indexer cannot assign past
            ' Count, and AddNewForm stores its form by index.
            _loadedForms = New ArrayList()
            For i As Integer = 0 To _maxRec - 1
                _loadedForms.Add(Nothing)
            Next

        Catch ex As Exception
            ' Load still goes on to GetItemRow, but with this flag set no analysis form is built.
            _errorOnLoad = True
            WriteDiagnostics("QualaVel.Reports.frmVehicleSalesAnalysisCollection.SetupProfitForm Error :" & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the analysis form for one record and stores it in slot Index; any failure leaves the
    ''' slot as Nothing.
    ''' </summary>
    Private Sub AddNewForm(ByVal Rec As RecordInfo, ByVal Index As Integer)
        Try

            If _errorOnLoad Then
                WriteDiagnostics("Unable to add forms, initialisation failure in Form_Load")
                Exit Sub
            End If

            Dim Frm As New VehicleSalesAnalysis
            With Frm
                ' A dot after the first character means the stock number already carries a branch;
                ' otherwise the branch is added, so "1234" with branch "02" becomes "1234.02", and
                ' ".5" becomes ".5.02" because IndexOf returns 0.
                If Rec.StockNumber.IndexOf(".") > 0 Then
                    .StockNo = Rec.StockNumber
                Else
                    .StockNo = Rec.StockNumber & "." & Rec.Branch
                End If

                ' The print button takes the hidden close button's place, and the form loses its
                ' border and is anchored on all sides so it fits inside the panel.
                .btnClose.Visible = False
                .btnPrint.Location = .btnClose.Location
                .FormBorderStyle = Windows.Forms.FormBorderStyle.None
                .Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top

            End With

            _loadedForms(Index) = Frm

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmVehicleSalesAnalysisCollection.AddNewForm Error :" & ex.Message)
        End Try
    End Sub

    Private Sub GetItemRow()
        Try

            ' Layout is suspended while the panel's content is swapped and resumed before the
            ' anchor is set.
            pnlForm.SuspendLayout()

            lblRecord.Text = "Reading...."

            Using Row As New RecordInfo(Report.Item(_row))
            ' Clearing removes the previous record's form from the panel, but the form stays
            ' cached in _loadedForms.
            pnlForm.Controls.Clear()

            Try
                ' A row at or beyond the slot count skips the embedded form, but the label and
                ' table are still updated.
                If (_row < _loadedForms.Count) Then

                    If IsNothing(_loadedForms.Item(_row)) Then
                        ' The wait message appears only on a row's first visit; revisits reuse the
                        ' cached form.
                        dms.PleaseWait("Obtaining Analysis Data...")
                        AddNewForm(Row, _row)
                        dms.PleaseWaitClear()
                    End If

                    ' If the slot is still Nothing, for instance after a load failure, this
                    ' late-bound call throws and the inner handler logs it, leaving the panel
                    ' empty.
                    pnlForm.Controls.Add(_loadedForms.Item(_row).MakeContained)
                    _loadedForms.Item(_row).Size = pnlForm.Size

                    _loadedForms.Item(_row).Show()

                End If

            Catch ex As Exception
                WriteDiagnostics("Error generating nalysis display form: " & ex.Message)
                lblRecord.Text = ""
            End Try

            ' Overwrites both "Reading...." and any blank set by the handler above; row 0 of 25
            ' records reads "... - Record 1/25".
            lblRecord.Text = Row.Description & " - Record " & _row + 1 & "/" & _maxRec

            ' The table always holds exactly one row, for the current record.
            DmsTable1.ClearTable()
            Try
                Dim data() As String = {Row.Branch, Row.NewUsed, Row.VehicleType, Row.SalesPerson, Row.OrderDate, Row.InvoiceDate, Row.DeliveryDate, Row.Supplier, Row.BoughtBy}
                DmsTable1.AddRow(data, False, False)
            Catch ex As Exception
                WriteDiagnostics("Error adding row data to table: " & ex.Message)
            End Try

            Me.pnlForm.ResumeLayout()
            Try
                ' Controls(0) is the control added above; if the panel is empty, the index fails
                ' and the error is only logged.
                pnlForm.Controls.Item(0).Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Top
            Catch ex As Exception
                WriteDiagnostics("unbale to anchor the Analysis form: " & ex.Message)
            End Try
            End Using

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmVehiclesSalesAnalysisCollection.GetItemRow Error :" & ex.Message)
        End Try
    End Sub

#End Region

#Region " Record Movement "

    ''' <summary>
    ''' Each navigation handler changes _row and then redraws through GetItemRow.
    ''' </summary>
    Private Sub btnFirst_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFirst.Click
        Try
            _row = 0
            Me.GetItemRow()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmVehicleSalesAnalysisCollection.btnFirst_Click Error :" & ex.Message)
        End Try
    End Sub

    Private Sub btnLast_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLast.Click
        Try
            _row = _maxRec - 1
            GetItemRow()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmVehicleSalesAnalysisCollection.btnLast_Click Error :" & ex.Message)
        End Try
    End Sub

    Private Sub btnPrev_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        Try
            ' Prev and Next only move inside 0 to _maxRec - 1, so pressing either at the matching
            ' end does nothing.
            If _row > 0 Then
                _row -= 1
                GetItemRow()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmVehicleSalesAnalysisCollection.btnPrev_Click Error :" & ex.Message)
        End Try
    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Try
            If _row < _maxRec - 1 Then
                _row += 1
                GetItemRow()
            End If
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmVehicleSalesAnalysisCollection.btnNext_Click Error :" & ex.Message)
        End Try
    End Sub


#End Region

    ''' <summary>
    ''' SetupProfitForm must run before GetItemRow because it sets _maxRec and creates the slot
    ''' list. SelectedRow is not checked against the record count here.
    ''' </summary>
    Private Sub frmVehicleSalesAnalysisCollection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            SetupProfitForm()

            If Me.SelectedRow >= 0 Then
                Me._row = SelectedRow
            End If

            GetItemRow()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmVehicleSalesAnalysisCollection_Load Error :" & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the embedded form filling the panel; when the panel is empty, the Controls(0) access
    ''' fails and is logged.
    ''' </summary>
    Private Sub pnlForm_Resize(sender As Object, e As EventArgs) Handles pnlForm.Resize
        Try
            pnlForm.Controls(0).Height = pnlForm.Height
            pnlForm.Controls(0).Width = pnlForm.Width
        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmVehicleSalesAnalysisCollection.pblForm_resize Error :" & ex.Message)
        End Try
    End Sub

    Private Sub frmVehicleSalesAnalysisCollection_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        Try

            If Not IsNothing(Report) Then
                Report = Nothing
            End If

            ' Only rows that were visited hold a form, so empty slots are skipped; each cached
            ' form is closed and then disposed.
            For Each f As VehicleSalesAnalysis In _loadedForms
                If f IsNot Nothing Then
                    f.Close()
                    f.Dispose()
                End If
            Next

            _loadedForms.Clear()
            dms.Dispose()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.Reports.frmVehicleSalesAnalysisCollection_Closing Error :" & ex.Message)
        End Try

    End Sub

End Class
