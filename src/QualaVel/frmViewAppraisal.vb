''' <summary>
''' Read-only viewer for one vehicle appraisal, built on the shared DMS base form. On load, UiInit
''' styles the panels' text boxes and fills the grids with fixed label rows. LoadData then sends the
''' appraisal and stock numbers to the back-end program and writes the returned fields into those
''' boxes and rows. Because LoadData writes by fixed row index, UiInit must run first. The buttons
''' open the overall-assessment and visual-inspection forms modally, or an archive-documents dialog
''' filtered by the appraisal number.
''' </summary>
Public Class frmViewAppraisal
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Set only by the two-argument constructor; an empty value tells the Load handler to skip
    ''' LoadData, so the form shows only the blank layout.
    ''' </summary>
    Dim _appraisalNumber As String = String.Empty
    Dim _stockNumber As String = String.Empty

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Chains to the parameterless constructor so InitializeComponent has built the controls before
    ''' the numbers are stored; the numbers are not read until the Load event.
    ''' </summary>
    Public Sub New(ByVal AppraisalNumber As String, ByVal StockNumber As String)
        Me.New()

        _appraisalNumber = AppraisalNumber
        _stockNumber = StockNumber
    End Sub

#Region "Windows Form Events"


    ''' <summary>
    ''' Always builds the layout, then fills it only when an appraisal number was given. If the
    ''' number is Nothing, the Length check throws, the Catch logs it, and the form stays blank.
    ''' </summary>
    Private Sub frmViewAppraisal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            UiInit()

            If _appraisalNumber.Length > 0 Then
                LoadData()
            End If

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmViewAppraisal.frmViewAppraisal_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Clears and locks the text boxes and seeds every grid with its fixed first-column labels;
    ''' LoadData later fills column 2 of these rows by position.
    ''' </summary>
    Private Sub UiInit()
        Try
            ' Only panels placed directly on the form, and text boxes placed directly in those
            ' panels, are restyled; deeper nesting is not visited.
            For Each c As Control In Me.Controls
                Try
                    If TypeOf c Is Panel Then
                        c.BackColor = Color.WhiteSmoke

                        For Each ctl As Control In c.Controls
                            ' The inner and outer Try blocks let one failing control be logged
                            ' without stopping the rest of the loop.
                            Try
                                If TypeOf ctl Is TextBox Then
                                    Dim t As TextBox = CType(ctl, TextBox)
                                    With t
                                        .Text = String.Empty
                                        .BorderStyle = BorderStyle.None
                                        .ReadOnly = True
                                        .BackColor = Color.WhiteSmoke
                                    End With
                                End If
                            Catch eIn As Exception
                                WriteDiagnostics("Error: " & eIn.Message, Nothing)
                            End Try
                        Next

                    End If

                Catch exIn As Exception
                    WriteDiagnostics("Error: " & exIn.Message, Nothing)
                End Try
            Next


            ' The rows added here are numbered 1 to 9 in this order, and LoadData addresses them
            ' by that number, so inserting or reordering rows shifts which field lands in which
            ' row.
            With tblVehChecks
                .ColHeaderDesc(1) = "Item"
                .ColHeaderDesc(2) = "Yes/No"

                .AddRow(New String() {"Paint & Upholstery Cert"}, False, False)
                .AddRow(New String() {"VAT Qualifying"}, False, False)
                .AddRow(New String() {"Imported"}, False, False)
                .AddRow(New String() {"Service History Seen"}, False, False)
                .AddRow(New String() {"Outstanding Finance"}, False, False)
                .AddRow(New String() {"Finance Settled"}, False, False)
                .AddRow(New String() {"Personal Loan"}, False, False)
                .AddRow(New String() {"Any HPI"}, False, False)
                .AddRow(New String() {"On PCP"}, False, False)
            End With

            ' Only the header is set here; LoadData adds one row per feature, so this grid has no
            ' fixed row count.
            tblFeatures.ColHeaderDesc(1) = "Name"

            With tblService
                .ColHeaderDesc(1) = "Item"
                .ColHeaderDesc(2) = "Value"

                .AddRow(New String() {"Mileage at Last"}, False, False)
                .AddRow(New String() {"Date Last"}, False, False)
                .AddRow(New String() {"Date Next"}, False, False)
            End With

            With tblDates
                .ColHeaderDesc(1) = "Item"
                .ColHeaderDesc(2) = "Date"

                .AddRow(New String() {"MOT Expiry"}, False, False)
                .AddRow(New String() {"RFL Expiry"}, False, False)
                .AddRow(New String() {"Warranty Expiry"}, False, False)
                .AddRow(New String() {"Cambelt Replace"}, False, False)
            End With

            With tblTyres
                .ColHeaderDesc(1) = "Tyre"
                .ColHeaderDesc(2) = "Depth (mm)"

                .AddRow(New String() {"NSF"}, False, False)
                .AddRow(New String() {"OSF"}, False, False)
                .AddRow(New String() {"NSR"}, False, False)
                .AddRow(New String() {"OSR"}, False, False)
                .AddRow(New String() {"SPARE"}, False, False)
            End With

            With tblCheckList
                .ColHeaderDesc(1) = "Item"
                .ColHeaderDesc(2) = "Checked"

                .AddRow(New String() {"Master Key"}, False, False)
                .AddRow(New String() {"Spare Key Working"}, False, False)
                .AddRow(New String() {"Locking Wheel Nuts"}, False, False)
                .AddRow(New String() {"Tool Kit"}, False, False)
                .AddRow(New String() {"Spare Wheel"}, False, False)
                .AddRow(New String() {"Road Tested"}, False, False)
                .AddRow(New String() {"NOT in Accident"}, False, False)
            End With

            With tblValuation
                .ColHeaderDesc(1) = "Item"
                .ColHeaderDesc(2) = "Value"
                ' Right-aligns the value column so amounts line up.
                .ColJustification(2) = HorizontalAlignment.Right

                .AddRow(New String() {"Valuation Date"}, False, False)

                ' Separator and heading rows are counted too: the rows run Valuation Date=1,
                ' separator=2, Recon Costs=3, Paintwork=4, … Glass Trade=23, and LoadData leaves
                ' headings and separators empty.
                .AddRow(New String() {"--------------"}, False, False)

                .AddRow(New String() {"Recon Costs"}, False, False)
                .AddRow(New String() {"-- Paintwork"}, False, False)
                .AddRow(New String() {"-- Internal"}, False, False)
                .AddRow(New String() {"-- Mechanical"}, False, False)

                .AddRow(New String() {"--------------"}, False, False)

                .AddRow(New String() {"Road Fund Licence"}, False, False)
                .AddRow(New String() {"-- Months Purchased"}, False, False)
                .AddRow(New String() {"-- Months Remaining"}, False, False)
                .AddRow(New String() {"-- Amount Paid"}, False, False)

                .AddRow(New String() {"--------------"}, False, False)

                .AddRow(New String() {"-- PX Allowance"}, False, False)

                .AddRow(New String() {"--------------"}, False, False)

                .AddRow(New String() {"Settlement"}, False, False)
                .AddRow(New String() {"-- Balance"}, False, False)
                .AddRow(New String() {"-- Date"}, False, False)

                .AddRow(New String() {"--------------"}, False, False)

                .AddRow(New String() {"-- SIV"}, False, False)
                .AddRow(New String() {"-- PX RFL"}, False, False)

                .AddRow(New String() {"--------------"}, False, False)

                .AddRow(New String() {"-- CAP Ave"}, False, False)
                .AddRow(New String() {"-- Glass Trade"}, False, False)
            End With

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmViewAppraisal.UiInit - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#Region "Methods & Functions"

    ''' <summary>
    ''' Creates the request and result records if absent, puts the two numbers into the request,
    ''' calls the back-end program and copies its positional fields into the controls; any exception
    ''' stops the fill at that point and is logged.
    ''' </summary>
    Private Sub LoadData()
        Try
            ' The data assignments below need both records to exist, so each one is created only
            ' when missing.
            If Not dms.RecordExists("args") Then dms.CreateRecordOnly("args")
            If Not dms.RecordExists("Appraisal") Then dms.CreateRecordOnly("Appraisal")

            ' The appraisal number goes in field 1 and the stock number in field 2 of the request
            ' record passed to the call.
            dms.data("args", 1, 0, 0) = _appraisalNumber
            dms.data("args", 2, 0, 0) = _stockNumber

            ' The whole reply replaces the Appraisal record, so every read below comes from this
            ' single call.
            dms.record("Appraisal") = dms.CallProg("WIN.GET.APPRAISALDATA", dms.record("args"))

            lblAppraisal.Text = "Appraisal - " & _appraisalNumber

            txtDate.Text = dms.dataDate("Appraisal", 1, 0, 0)
            txtStaff.Text = dms.data("Appraisal", 2, 0, 0)

            ' Fields 3 and 4 give a heading such as "Customer - Name [ Ref ]".
            lblCustomer.Text = "Customer - " & dms.data("Appraisal", 3, 0, 0) & " [ " & dms.data("Appraisal", 4, 0, 0) & " ]"
            ' Field 5 holds three values picked by the second index: 1 email, 2 home phone, 3
            ' mobile.
            txtEmail.Text = dms.data("Appraisal", 5, 1, 0)
            txtHomeTel.Text = dms.data("Appraisal", 5, 2, 0)
            txtMobile.Text = dms.data("Appraisal", 5, 3, 0)

            lblVehicle.Text = "Vehicle - " & dms.data("Appraisal", 7, 0, 0) & " " & dms.data("Appraisal", 9, 0, 0)
            txtStatus.Text = dms.data("Appraisal", 8, 0, 0)
            txtDateReg.Text = dms.dataDate("Appraisal", 10, 0, 0)
            txtVin.Text = dms.data("Appraisal", 11, 0, 0)
            txtMileage.Text = dms.data("Appraisal", 12, 0, 0)
            txtColour.Text = dms.data("Appraisal", 13, 0, 0)
            txtTrim.Text = dms.data("Appraisal", 14, 0, 0)
            txtowners.Text = dms.data("Appraisal", 34, 0, 0)

            ' The multi-value separator becomes a line break, so each value shows on its own line.
            txtComments.Text = dms.data("Appraisal", 15, 0, 0).Replace(DorleVo.clsDmsData.VM, Environment.NewLine)

            ' CChar takes the first character of VM as the split character. An empty field 17
            ' still yields one empty string, so the grid gets one blank row.
            For Each s As String In dms.data("Appraisal", 17, 0, 0).Split(CChar(DorleVo.clsDmsData.VM))
                tblFeatures.AddRow(New String() {s}, False, False)
            Next

            txtType.Text = dms.data("Appraisal", 16, 0, 0)

            ' Rows 1–4 match the labels added in UiInit: fields 19–22 fill rows 1–4 in order.
            With tblDates
                .data(1, 2, 1) = dms.dataDate("Appraisal", 19, 0, 0)
                .data(2, 2, 1) = dms.dataDate("Appraisal", 20, 0, 0)
                .data(3, 2, 1) = dms.dataDate("Appraisal", 21, 0, 0)
                .data(4, 2, 1) = dms.dataDate("Appraisal", 22, 0, 0)
            End With

            With tblService
                ' The service rows are not filled in field order: row 1 takes field 18, then rows
                ' 2 and 3 take fields 23 and 24.
                .data(1, 2, 1) = dms.dataDate("Appraisal", 18, 0, 0)
                .data(2, 2, 1) = dms.dataDate("Appraisal", 23, 0, 0)
                .data(3, 2, 1) = dms.dataDate("Appraisal", 24, 0, 0)
            End With

            ' A flag shows "Yes" only when the field is exactly "1"; anything else, empty
            ' included, shows "No". The order is not sequential: row 1 reads field 32, row 5 reads
            ' field 25.
            With tblVehChecks
                .data(1, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 32, 0, 0) = "1", "Yes", "No"))
                .data(2, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 30, 0, 0) = "1", "Yes", "No"))
                .data(3, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 31, 0, 0) = "1", "Yes", "No"))
                .data(4, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 33, 0, 0) = "1", "Yes", "No"))
                .data(5, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 25, 0, 0) = "1", "Yes", "No"))
                .data(6, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 26, 0, 0) = "1", "Yes", "No"))
                .data(7, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 27, 0, 0) = "1", "Yes", "No"))
                .data(8, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 28, 0, 0) = "1", "Yes", "No"))
                .data(9, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 29, 0, 0) = "1", "Yes", "No"))
            End With

            ' Tyre depths are copied as returned, fields 35–39 to rows 1–5, without any number
            ' formatting.
            With tblTyres
                .data(1, 2, 1) = dms.data("Appraisal", 35, 0, 0)
                .data(2, 2, 1) = dms.data("Appraisal", 36, 0, 0)
                .data(3, 2, 1) = dms.data("Appraisal", 37, 0, 0)
                .data(4, 2, 1) = dms.data("Appraisal", 38, 0, 0)
                .data(5, 2, 1) = dms.data("Appraisal", 39, 0, 0)
            End With

            txtTyreComments.Text = dms.data("Appraisal", 40, 0, 0)

            With tblCheckList
                ' Fields 41–47 map in order to checklist rows 1–7, using the same exact-"1" test
                ' as the vehicle checks.
                .data(1, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 41, 0, 0) = "1", "Yes", "No"))
                .data(2, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 42, 0, 0) = "1", "Yes", "No"))
                .data(3, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 43, 0, 0) = "1", "Yes", "No"))
                .data(4, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 44, 0, 0) = "1", "Yes", "No"))
                .data(5, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 45, 0, 0) = "1", "Yes", "No"))
                .data(6, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 46, 0, 0) = "1", "Yes", "No"))
                .data(7, 2, 1) = CStr(IIf(dms.dataDate("Appraisal", 47, 0, 0) = "1", "Yes", "No"))
            End With

            With tblValuation
                ' Only value rows are written. Row 1 takes the valuation date from field 57; rows
                ' 4–6 take fields 48–50 for the recon lines.
                .data(1, 2, 1) = dms.dataDate("Appraisal", 57, 0, 0)

                .data(4, 2, 1) = dms.data("Appraisal", 48, 0, 0)
                .data(5, 2, 1) = dms.data("Appraisal", 49, 0, 0)
                .data(6, 2, 1) = dms.data("Appraisal", 50, 0, 0)

                ' Rows 9–11 take fields 52–54 for the road fund lines, and row 13 takes field 55.
                .data(9, 2, 1) = dms.data("Appraisal", 52, 0, 0)
                .data(10, 2, 1) = dms.data("Appraisal", 53, 0, 0)
                .data(11, 2, 1) = dms.data("Appraisal", 54, 0, 0)

                .data(13, 2, 1) = dms.data("Appraisal", 55, 0, 0)

                ' Rows 16 and 17 hold the settlement balance (field 58) and the settlement date
                ' (field 59, read as a date).
                .data(16, 2, 1) = dms.data("Appraisal", 58, 0, 0)

                .data(17, 2, 1) = dms.dataDate("Appraisal", 59, 0, 0)

                .data(19, 2, 1) = dms.data("Appraisal", 60, 0, 0)
                .data(20, 2, 1) = dms.data("Appraisal", 61, 0, 0)

                .data(22, 2, 1) = dms.data("Appraisal", 62, 0, 0)
                .data(23, 2, 1) = dms.data("Appraisal", 63, 0, 0)
            End With

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmViewAppraisal.LoadData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

#End Region

#Region "Other Subs"


    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try
            ' ShowDialog does not dispose the form on close, so it is disposed explicitly once the
            ' modal dialog returns.
            Dim f As New frmAppraisalOverallAssessment
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmViewAppraisal.DmsButton2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Attached to the archive dialog's Showing event; it hides the OK button that DmsButton3_Click
    ''' passes as the dialog's only button.
    ''' </summary>
    Public Sub OnShowing(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.XtraMessageShowingArgs)
        e.Buttons.Item(DialogResult.OK).Visible = False
    End Sub

    Private Sub DmsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton3.Click
        Try

            ' The document library is set to appraisal context and listed for this appraisal
            ' number before it is hosted in the dialog.
            Dim oDLG As New DorleVo.DmsNewFileLibrary

            oDLG.FileContext = DorleVo.DmsNewFileLibrary.NavigatorFile.APPRAISAL
            oDLG.refershList(_appraisalNumber)

            ' No owner is given. The buttons array holds only OK, and its index 0 is the default
            ' button.
            Dim args As New DevExpress.XtraEditors.XtraDialogArgs(Nothing, _
                                                                            oDLG, _
                                                                            "Archive Documents", _
                                                                            New System.Windows.Forms.DialogResult() {DialogResult.OK}, 0)
            ' The handler is attached before Show, so it runs as the dialog appears.
            AddHandler args.Showing, AddressOf OnShowing
            DevExpress.XtraEditors.XtraDialog.Show(args)

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmViewAppraisal.DmsButton3_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnVisual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVisual.Click
        Try
            ' Passes the vehicle type that LoadData placed in txtType, or an empty string if no
            ' appraisal was loaded.
            Dim f As New frmAppraisalVisInspection With {.VehicleType = txtType.Text}
            f.ShowDialog()
            f.Dispose()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmViewAppraisal.btnVisual_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause and an empty body, so it does nothing when called.
    ''' </summary>
    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

#End Region

End Class
