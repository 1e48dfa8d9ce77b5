''' <summary>
''' A search dialog for sales or purchase ledger accounts. The caller constructs it with an account
''' type and an all-companies flag, and may preset the search text. On load it prepares the shared
''' "tmp" record, then runs a search at once if text is already present. Each search packs the
''' criteria into a dynamic array and calls WIN.SEARCH.ACCOUNT to fill the table. Picking a row
''' stores that row's account number, closes the dialog with OK, and leaves the number readable
''' through AccountNo.
''' </summary>
Friend Class frmAccountSearch
    Inherits frmDmsBase

    Private FileName As String = "SALES.LEDGER"
    Private AccountType As Integer = 1

    Private Accno As String
    Private _AllCompanies As Boolean = False

    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Sub New(ByVal Type As Integer, ByVal AllCompanies As Boolean)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Type 2 selects the purchase ledger; any other value falls back to sales.
        If Type = 2 Then FileName = "PURCHASE.LEDGER" Else FileName = "SALES.LEDGER"
        _AllCompanies = AllCompanies
        AccountType = Type
    End Sub

    Public WriteOnly Property SearchText() As String
        Set(ByVal Value As String)
            Try
                txtSearch.Text = Value
            Catch Ex As Exception
                LogError("frmAccountSearch_SearchText" & " - Error: " & Ex.Message)
            End Try
        End Set
    End Property

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            Dim lCurrentRecord As New PrideRel.DynamicArray
            ' Field 1 holds the type, 2 the search text, 4 the company, 5 the all-companies flag,
            ' and field 6 holds six values copied from field 5 of the "tmp" record.
            lCurrentRecord.Replace(1, AccountType)
            lCurrentRecord.Replace(2, txtSearch.Text)
            lCurrentRecord.Replace(4, dmsuser.CompanyNo)
            ' For purchase searches, isDisplayTranTypes has already set all six "tmp" values to
            ' "0" at load.
            lCurrentRecord.Replace(6, 1, dms.get_data("tmp", 5, 1, 0))
            lCurrentRecord.Replace(6, 2, dms.get_data("tmp", 5, 2, 0))
            lCurrentRecord.Replace(6, 3, dms.get_data("tmp", 5, 3, 0))
            lCurrentRecord.Replace(6, 4, dms.get_data("tmp", 5, 4, 0))
            lCurrentRecord.Replace(6, 5, dms.get_data("tmp", 5, 5, 0))
            lCurrentRecord.Replace(6, 6, dms.get_data("tmp", 5, 6, 0))

            If _AllCompanies Then
                lCurrentRecord.Replace(5, "1")
            Else
                lCurrentRecord.Replace(5, "0")
            End If

            DmsTable1.PopulateCall("WIN.SEARCH.ACCOUNT", lCurrentRecord)

            DmsTable1.SortColumn(2, SortOrder.None)
        Catch Ex As Exception
            LogError("frmAccountSearch_btnSearch_Click" & " - Error: " & Ex.Message)
        End Try
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            ' DialogResult is set before Close so that the caller of ShowDialog receives OK.
            Me.DialogResult = DialogResult.OK

            ' The account number comes from column 1, value 1 of the chosen row.
            Accno = DmsTable1.data(RowNo, 1, 1)

            Me.Close()
        Catch Ex As Exception
            LogError("frmAccountSearch_DmsTable1_RowSelected" & " - Error: " & Ex.Message)
        End Try
    End Sub

    Public ReadOnly Property AccountNo() As String
        Get
            Try

                ' This stays Nothing unless a row has been selected.
                Return Accno
            Catch Ex As Exception
                LogError("frmAccountSearch_AccountNo" & " - Error: " & Ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    Private Sub frmAccountSearch_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
    End Sub

    Private Sub isDisplayTranTypes()
        GroupBox1.Visible = False
        If AccountType = 2 Then
            'PURCHASE
            dms.CreateRecordOnly("tmp")
            DmsCheckBox2.Visible = False
            DmsCheckBox3.Visible = False
            DmsCheckBox4.Visible = False
            For i As Integer = 1 To 6
                dms.set_data("tmp", 5, i, 0, "0")
            Next
        End If
    End Sub

    Private Sub frmAccountSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            isDisplayTranTypes()

            ' Load runs after a caller sets SearchText and before the dialog shows, so preset text
            ' triggers an immediate search.
            If txtSearch.Text <> "" Then
                btnSearch.PerformClick()
            End If
        Catch Ex As Exception
            LogError("frmAccountSearch_frmAccountSearch_Load" & " - Error: " & Ex.Message)
        End Try
    End Sub

End Class
