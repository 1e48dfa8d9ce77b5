' Lists warranty claims for the user's branch in a report grid and either hands a picked claim
' number back to a caller or opens the claim in an embedded tab. Search fills the grid
' asynchronously, and a row selection then branches on ReturnClaim. When it is set, ClaimNo is
' taken from the row and the dialog closes with OK. Otherwise ViewClaim hosts a claim form inside
' a new tab page. Callers wanting a number must set ReturnClaim before showing the form and read
' ClaimNo after an OK result.
Imports DevExpress.XtraTab

Public Class frmWarrantyView

    Private _ClaimNo As String
    Private _ReturnClaim As Boolean

    Public Sub New()
        InitializeComponent()
        ' The licence check runs once, at construction, so the create-claim button's state does
        ' not change while the form stays open.
        If dms.hasLicence("FORDOWS") Then
            CreateClaimButton.Visible = True
            CreateClaimButton.Enabled = True
        Else
            CreateClaimButton.Visible = False
            CreateClaimButton.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' When True, selecting a row returns its claim number instead of opening a tab, so it must be
    ''' set before the user picks a row.
    ''' </summary>
    Public Property ReturnClaim() As Boolean
        Get
            Return _ReturnClaim
        End Get
        Set(ByVal Value As Boolean)
            _ReturnClaim = Value
        End Set
    End Property
    ''' <summary>
    ''' Filled from column 0 of the selected row, and only in return mode; it stays Nothing if the
    ''' form closes without a pick.
    ''' </summary>
    Public Property ClaimNo() As String
        Get
            Return _ClaimNo
        End Get
        Set(ByVal Value As String)
            _ClaimNo = Value
        End Set
    End Property

    Private Sub frmWarrantyView_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        Try
            ' The branch number goes into the first field of the shared "Data" record, and that
            ' whole record is the report call's argument, so this write must come first.
            dms.data("Data", 1, 0, 0) = CStr(dmsuser.BranchNo)
            ' Runs asynchronously, so RowSelected can only fire once rows have arrived.
            DmsReport1.PopulateCallAsync("WIN.WORKS.WARRANTY.CLAIM.LIST", dms.record("Data"), False)
        Catch ex As Exception
            WriteDiagnostics("frmWarrantyView.vb_btnSearch_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            If ReturnClaim Then
                _ClaimNo = CType(DmsReport1.Item(RowNo, 0), String)
                ' Setting DialogResult before Close lets a ShowDialog caller tell a pick (OK) from
                ' the user simply closing the form.
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                ViewClaim(RowNo)
            End If

        Catch ex As Exception
            WriteDiagnostics("frmWarrantyView.vb_DmsReport1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub ViewClaim(ByVal RowNo As Object)

        Try


            ' Column 0 holds the claim number and column 13 the make, both read from the selected
            ' row.
            Dim lClaimNo As String = CType(DmsReport1.Item(RowNo, 0), String)
            Dim lMake As String = CType(DmsReport1.Item(RowNo, 13), String)

            ' Only the three literal spellings shown are matched, so any other casing of the make
            ' falls to the general viewer; And evaluates both sides.
            If dms.hasLicence("FORDOWS") And (lMake = "Ford" Or lMake = "ford" Or lMake = "FORD") Then
                Dim lclsform = New frmViewFordWarrantyClaim(lClaimNo)
                ' A Form must have TopLevel False before it can be added as a child control of the
                ' tab page, and Show then displays it inside the page.
                lclsform.TopLevel = False
                lclsform.Text = ""
                lclsform.ControlBox = False
                lclsform.Dock = System.Windows.Forms.DockStyle.Fill
                Dim pageAdd = New XtraTabPage
                pageAdd.Controls.Add(lclsform)
                pageAdd.Text = "Claim " + lClaimNo
                lclsform.Show()
                ' Each selection adds a new tab, so picking the same row twice gives two tabs for
                ' one claim.
                TabControl1.TabPages.Add(pageAdd)
                TabControl1.SelectedTabPage = pageAdd
            Else
                Dim lclsform = New frmWarrantyClaimView(lClaimNo)
                lclsform.TopLevel = False
                lclsform.Text = ""
                lclsform.ControlBox = False
                lclsform.Dock = System.Windows.Forms.DockStyle.Fill
                Dim pageAdd = New XtraTabPage
                pageAdd.Controls.Add(lclsform)
                pageAdd.Text = "Claim " + lClaimNo
                lclsform.Show()
                TabControl1.TabPages.Add(pageAdd)
                TabControl1.SelectedTabPage = pageAdd
            End If

        Catch ex As Exception
            WriteDiagnostics("frmWarrantyView.vb_ViewClaim - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Try

            DmsReport1.Heading = "Warranty Outstanding Report"
            DmsReport1.Print("")

        Catch ex As Exception
            WriteDiagnostics("frmWarrantyView.vb_MenuItem2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Try
            ' Uses the same heading as printing, so printed and exported outputs carry the same
            ' title.
            DmsReport1.Heading = "Warranty Outstanding Report"
            DmsReport1.ExportCsv()
        Catch ex As Exception
            WriteDiagnostics("frmWarrantyView.vb_MenuItem3_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateClaimButton.Click
        Try
            Dim lForm = New frmCreateWarrantyClaim
            lForm.FormBorderStyle = FormBorderStyle.FixedDialog
            ' Shown modeless, so this handler returns at once and does not re-run the search
            ' itself.
            lForm.Show()


        Catch ex As Exception
            WriteDiagnostics("frmWarrantyView.vb_CreateClaim - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
