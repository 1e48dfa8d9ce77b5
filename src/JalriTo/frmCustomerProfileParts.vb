' Shows and edits one customer's parts profile, held as the shared dms record "PartsProfile" that
' every handler reads and changes in place. The constructor loads it from the host with the
' customer id and the user's branch, and the Closing handler writes it back unless Cancel was
' called first. The workshop parts grid is rebuilt from fields 27 and 28 of that record, and the
' child dialog that edits a row hands back the whole record. Load also fetches the branch's
' extended discount matrix, and the print button renders the pricing panel as an image.
Imports System.Drawing.Printing
Imports DorleVo.clsDmsData

Public Class frmCustomerProfileParts

    Public Sub New(ByVal CustomerId As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        dms.CreateRecordOnly("PartsProfile")
        ' The GET program takes a scratch "tmp" record holding the customer id and the branch
        ' number in field 1, and its reply replaces "PartsProfile" before the controls refresh
        ' from it.
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, CustomerId)
        dms.set_data("tmp", 1, 2, 0, dmsuser.BranchNo.ToString)
        _CustomerId = CustomerId
        dms.set_record("PartsProfile", dms.CallProg("WIN.CUSTOMER.PARTS.PROFILE.GET", dms.get_record("tmp")))

        dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' Kept from the constructor argument.
    ''' </summary>
    Private _CustomerId As String

    Private Sub frmCustomerProfileParts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Added 2023-11-29 due to theme changes
            pnlExtMatrix.BackColor = System.Drawing.Color.WhiteSmoke
            pnlPartsAdd.BackColor = System.Drawing.Color.WhiteSmoke
            pnlStock.BackColor = System.Drawing.Color.WhiteSmoke
            pnlVanDel.BackColor = System.Drawing.Color.WhiteSmoke
            pnlVOR.BackColor = System.Drawing.Color.WhiteSmoke
            pnlWorkshop.BackColor = System.Drawing.Color.WhiteSmoke
            'End Added 2023-11-29 due to theme changes

            DisplayExtDiscountValues()

            ' The van lookup list is named per branch, so branch 7 reads the list "PARTS.VANS.7".
            txtVanNo.LookupItemName = "PARTS.VANS." & dmsuser.BranchNo.ToString
            populateServiceParts()

            dms.CreateRecordOnly("matrix")
            dms.CreateRecordOnly("branch")
            dms.set_data("branch", 1, 0, 0, dmsuser.BranchNo.ToString)
            dms.set_record("matrix", dms.CallProg("WIN.CUSTOMER.PARTS.EXTDISC", dms.get_record("branch")))


            ' The reply is split on the AM separator into one array entry per field.
            _matrix = dms.get_record("matrix").StringVal.Split(DorleVo.clsDmsData.AM)

            DisplayExtDiscountValues()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerProfileParts.frmCustomerProfileParts_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid from scratch on each call, so it can be called again after every edit
    ''' without adding duplicate rows.
    ''' </summary>
    Private Sub populateServiceParts()
        Try
            With Me.tblWorkshopParts
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "Part Number"
                .ColHeaderDesc(2) = "Price"
                .ColWidth(1) = 200
                .ColWidth(2) = 50
                .ColJustification(2) = HorizontalAlignment.Right
                .resizeTable()

                ' Row i shows part number i from field 27 and price i from field 28, so grid row
                ' numbers line up with value positions in the record.
                Dim intStkCnt As Integer = dms.get_Dcount("PartsProfile", 27, 1)
                For i As Integer = 1 To intStkCnt
                    .AddRow(New String() {dms.get_data("PartsProfile", 27, 1, i), dms.get_datamr2("PartsProfile", 28, 1, i)}, False, False)
                Next

            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerProfileParts.populateServiceParts - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsLookup2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsLookup2.Load

    End Sub


    ''' <summary>
    ''' Stays False unless Cancel is called, and the Closing handler reads it to decide whether to
    ''' save.
    ''' </summary>
    Private _Cancel As Boolean

    Private Sub frmCustomerProfileParts_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            ' Cancel only sets this flag, so every other way of closing the form saves the
            ' profile. A failed save is logged and shown, and does not stop the close.
            If _Cancel Then Return
            dms.CreateRecordOnly("Result")
            dms.set_record("Result", dms.CallProg("WIN.CUSTOMER.PARTS.PROFILE.SET", dms.get_record("PartsProfile")))

        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmCustomerProfileParts.frmCustomerProfileParts_Closing - Error: " & ex.Message, Nothing)
            DmsMsgbox("The parts profile could not be saved: " & ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    Private Sub btnVanReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVanReset.Click
        Try
            ' Only clears field 5 in memory; the change reaches the host through the save on
            ' close.
            dms.set_data("PartsProfile", 5, 0, 0, "")

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerProfileParts.btnVanReset_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Must be called before the form closes to skip the save; it cannot undo a save that has
    ''' already run.
    ''' </summary>
    Public Sub Cancel()
        Try
            _Cancel = True
        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmCustomerProfileParts.Cancel - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAddWorkshopParts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddWorkshopParts.Click
        Try
            Dim frmPartsService As frmCustomerWorkshopPart = Nothing
            ' Passing the count plus one gives the dialog a position past the last part, so with 3
            ' parts it gets 4 and appends a new entry.
            frmPartsService = New frmCustomerWorkshopPart(dms.get_record("PartsProfile"), dms.get_Dcount("PartsProfile", 27, 1) + 1)
            frmPartsService.ShowDialog()
            ' The record is taken back from the dialog however it was closed, and it replaces the
            ' form's copy before the grid is rebuilt.
            dms.set_record("PartsProfile", frmPartsService.PartsProfile)
            Call populateServiceParts()
            frmPartsService.Dispose()
            frmPartsService = Nothing

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerProfileParts.btnAddWorkshopParts_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblWorkshopParts_RowSelected(ByVal RowNo As Integer) Handles tblWorkshopParts.RowSelected
        Try
            Dim frmPartsService As frmCustomerWorkshopPart = Nothing
            ' The selected row number is used as the value position in field 27, which holds
            ' because populateServiceParts adds rows in position order.
            frmPartsService = New frmCustomerWorkshopPart(dms.get_record("PartsProfile"), RowNo)
            frmPartsService.ShowDialog()
            dms.set_record("PartsProfile", frmPartsService.PartsProfile)
            Call populateServiceParts()
            frmPartsService.Dispose()
            frmPartsService = Nothing

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerProfileParts.tblWorkshopParts_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DisplayExtDiscountValues()
        Try
            ' Field 3 always takes the current branch, but the report runs only when fields 1 and
            ' 2 are both filled; otherwise the matrix table keeps what it last showed.
            dms.set_data("ExtMatrix", 3, 0, 0, dmsuser.BranchNo.ToString)
            If dms.get_data("ExtMatrix", 1, 0, 0) <> String.Empty And dms.get_data("ExtMatrix", 2, 0, 0) <> String.Empty Then
                dmsTblMatrix.PopulateCall("WIN.CUST.EXTDISC.MATRIX.REPORT", dms.get_record("ExtMatrix"))
            End If
        Catch ex As Exception
            WriteDiagnostics("frmCustomerProfileParts.DisplayExtDiscountValues() Error: " _
                & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub tabVor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' A change in this lookup re-runs the matrix report with the current ExtMatrix values.
    ''' </summary>
    Private Sub dmsLuFranchise_DmsChanged() Handles dmsLuFranchise.DmsChanged
        Try
            DisplayExtDiscountValues()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerProfileParts.dmsLuFranchise_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same refresh as the franchise lookup, for a change in this second lookup.
    ''' </summary>
    Private Sub DmsLookup10_DmsChanged() Handles DmsLookup10.DmsChanged
        Try
            DisplayExtDiscountValues()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerProfileParts.DmsLookup10_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            PrintPricing()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerProfileParts.DmsButton1_Click_1 - Error: " _
                & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Filled in Load from the EXTDISC reply, one string per field.
    ''' </summary>
    Dim _matrix() As String
    Public CustomerName As String = String.Empty

    Private Sub PrintPricing()
        Try
            Dim pr As PrintDocument
            pr = New PrintDocument
            ' The handler must be attached before Print, because Print raises PrintPage for each
            ' page it prints.
            AddHandler pr.PrintPage, AddressOf pd_PrintPage
            Try
                pdlg.Document = pr
                ' Printing happens only when the user confirms the dialog; the Finally below
                ' disposes the document whether the dialog or the print succeeds or throws.
                If pdlg.ShowDialog = DialogResult.OK Then pr.Print()
            Finally
                pr.Dispose()
            End Try
            pr = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmCustomerProfileParts.PrintPricing() Error: " _
                & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub pd_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        ' The pricing panel is captured as an image and drawn 10 units from the left and 50 from
        ' the top of the page.
        Dim img As DorleVo.PanelPrint = New DorleVo.PanelPrint(pnlPricing)
        Dim g As Graphics

        g = ev.Graphics

        Try
            g.DrawImage(img.PrintPanel, 10, 50)
            g.RotateTransform(90)
            ' The whole panel fits on one page, so the job ends after this page.
            ev.HasMorePages = False
            img = Nothing
            g = Nothing

        Catch ex As Exception

            WriteDiagnostics("frmPartsExtendedDiscTable.pd_PrintPage Error: " _
                & ex.Message, Nothing)
        End Try
    End Sub

End Class
