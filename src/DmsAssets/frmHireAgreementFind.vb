' Searches hire agreements, asset availability and movements, each on its own tab, by running a
' named server report against criteria kept in the shared "Report" record. The constructors create
' that record and set its date (field 1) and branch (field 4). A date textbox and a today checkbox
' keep fields 1, 2 and 6 in step. Searching or changing tab reloads only the visible tab, and
' selecting a row opens a form for that row's key.
Imports DorleVo
Imports System.ComponentModel

Public Class frmHireAgreementFind
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Set while DmsTextBox1_DmsUpdated writes field 2 and refreshes controls, so the checkbox
    ''' handler does not rewrite the dates during that refresh.
    ''' </summary>
    Dim _Noevents As Boolean = False

    ''' <summary>
    ''' Defaults to dms.Date, today flag "1" and the user's branch.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        dms.CreateRecordOnly("Report")
        dms.data("Report", 1, 0, 0) = dms.Date
        dms.data("Report", 2, 0, 0) = "1"
        dms.data("Report", 4, 0, 0) = dmsuser.BranchNo

    End Sub


    ''' <summary>
    ''' Leaves the today flag unset until DmsTextBox1 updates it.
    ''' </summary>
    Sub New(ByVal Dte As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        dms.CreateRecordOnly("Report")
        dms.data("Report", 1, 0, 0) = Dte
        dms.data("Report", 4, 0, 0) = dmsuser.BranchNo

    End Sub


    ''' <summary>
    ''' The given branch replaces the user's branch.
    ''' </summary>
    Sub New(ByVal Dte As String, ByVal Branch As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        dms.CreateRecordOnly("Report")
        dms.data("Report", 1, 0, 0) = Dte
        dms.data("Report", 4, 0, 0) = Branch

    End Sub

    ''' <summary>
    ''' Being Async and awaiting the call, this method catches failures from the report run, logs
    ''' them and shows a message.
    ''' </summary>
    Private Async Sub populateAgreements()
        Try
            Await DmsReport.PopulateCallAsync("WIN.HIRE.AGREEMENT.SEARCH", dms.record("Report"), False)
        Catch ex As Exception
            dms.PleaseWaitClear()
            WriteDiagnostics("populateAgreements - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("The agreement search could not be completed: " & ex.Message, MsgBoxStyle.Exclamation, "Agreement Search")
        End Try
    End Sub

    Private Sub populateMovements()
        Try
            ' Not awaited, so this method returns before the movements report has filled.
            rptMovements.PopulateCallAsync("WIN.HIRE.MOVEMENTS.REPORT", dms.record("Report"), False)
        Catch ex As Exception
            dms.PleaseWaitClear()
        End Try
    End Sub
    Private Sub populateAvailability()

        Try

            ' The asset search takes its own record: field 3 gets the branch, field 4 is fixed at
            ' "1", field 6 gets the date from field 1 and field 7 gets numeric field 6.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 3, 0, 0) = dms.data("Report", 4, 0, 0)
            dms.data("tmp", 4, 0, 0) = "1"
            dms.data("tmp", 6, 0, 0) = dms.data("Report", 1, 0, 0)
            dms.data("tmp", 7, 0, 0) = dms.datanumeric("Report", 6, 0, 0)

            rptAvailability.PopulateCallAsync("WIN.ASSET.SEARCH", dms.record("tmp"), False)
        Catch ex As Exception
            dms.PleaseWaitClear()
        End Try

    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click

        ' Only the tab on view is reloaded.
        If TabControl1.SelectedTabPage Is tabAgreements Then populateAgreements()
        If TabControl1.SelectedTabPage Is tabAvailability Then populateAvailability()
        If TabControl1.SelectedTabPage Is tabMovements Then populateMovements()

    End Sub

    ''' <summary>
    ''' Changing tab reloads the new tab with the current criteria.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedPageChanged
        If TabControl1.SelectedTabPage Is tabAgreements Then populateAgreements()
        If TabControl1.SelectedTabPage Is tabAvailability Then populateAvailability()
        If TabControl1.SelectedTabPage Is tabMovements Then populateMovements()
    End Sub

    Private Sub chkToday_CheckedChanged(sender As Object, e As EventArgs) Handles chkToday.CheckedChanged
        If Not _Noevents Then
            ' With the flag at "1", both date fields become today; otherwise the flag is cleared
            ' to an empty string.
            If dms.data("Report", 2, 0, 0) = "1" Then
                dms.data("Report", 1, 0, 0) = dms.Date()
                dms.data("Report", 6, 0, 0) = dms.Date()
            Else
                dms.data("Report", 2, 0, 0) = ""
            End If
        End If
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated

        _Noevents = True

        ' populate today check box
        If dms.datanumeric("Report", 1, 0, 0) <> dms.Date Then
            dms.data("Report", 2, 0, 0) = 0
        Else
            dms.data("Report", 2, 0, 0) = 1
        End If

        ' Field 6 is copied from field 1 when empty or earlier, so it never comes before field 1.
        If dms.data("Report", 6, 0, 0) = "" Or dms.datanumeric("Report", 6, 0, 0) < dms.datanumeric("Report", 1, 0, 0) Then
            dms.data("Report", 6, 0, 0) = dms.data("Report", 1, 0, 0)
        End If

        dms.RefreshControls()
        _Noevents = False

    End Sub

    Private Sub DmsReport_RowSelected(RowNo As Integer) Handles DmsReport.RowSelected
        ' Column 7 picks the form and column 0 supplies its key.
        If DmsReport.Item(RowNo, 7) = "Loan Hire" Then
            Dim fHireLoan As New frmHireLoanReturn(DmsReport.Item(RowNo, 0))
            fHireLoan.Show()
        Else
            Dim frmAgreement As New frmNewHireAgreement(DmsReport.Item(RowNo, 0))
            frmAgreement.Show()
        End If
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        DmsReport.Print("")
    End Sub

    Private Sub rptMovements_RowSelected(RowNo As Integer) Handles rptMovements.RowSelected
        ' In this report the agreement key is in column 2.
        Dim frmAgreement As New frmNewHireAgreement(rptMovements.Item(RowNo, 2))
        frmAgreement.Show()
    End Sub

    Private Sub frmHireAgreementFind_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            populateAgreements()
        Catch ex As Exception
            WriteDiagnostics("frmHireAgreementFind_Shown - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
