' Form for creating or editing a web-service API key record. On load it writes defaults into the
' "Data" record, then awaits the allowed-function list from a server program and builds an empty
' Id/Function table for the selected list. If a key was supplied, it loads that key's record and
' pre-selects its functions. Clicking an allowed row copies it across, and clicking a selected row
' removes it. The button sends the selected Ids and the key to the generate program and becomes
' Close when the reply reports "1".
Imports DevExpress.XtraEditors

Public Class frmWebSvcApiNew
    Inherits TalvoTia.frmDmsBase
    Dim _funclist() As String
    Public Sub New()
        'This call is required by the designer.
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' A key passed here makes Init load the existing record and relabel the button Update Key.
    ''' </summary>
    Public Sub New(api As Object)
        'This call is required by the designer.
        InitializeComponent()
        apiKey = api
    End Sub

    Private _iApiRow As Integer = -1

    Private Async Sub frmWebSvcApiGen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            LoadDefaults()
            ' Init runs after LoadDefaults, so when a key is given the loaded record replaces
            ' those defaults.
            Await Init()
            ' Only staff number 1 gets an enabled button; anyone else sees a warning but can still
            ' browse both lists.
            DmsButton1.Enabled = (dmsuser.StaffNo = 1) 'only builder permissible
            If (Not DmsButton1.Enabled) Then dms.DmsMsgbox("This utility is to be used by authorised Orbitline staff only!", vbExclamation, "Read Only!")
        Catch ex As Exception
            WriteDiagnostics("frmWebSvcApiGen_frmWebSvcApiGen_Load - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub LoadDefaults()
        Try
            pnlGen.BackColor = System.Drawing.Color.White
            With dms
                ' Field writes sit between NoEvents True and False and are followed by one
                ' RefreshControls.
                .NoEvents = True
                .data("Data", 3) = ServerName()
                .dataDate("Data", 1) = Date.Now.ToShortDateString
                .data("Data", 6) = dmsuser.BranchNo
                .NoEvents = False
                .RefreshControls()
            End With
            DmsTextBox3.Focus()
        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns an empty string if reading the server name throws, so LoadDefaults still fills the
    ''' other fields.
    ''' </summary>
    Private Function ServerName() As String
        Try
            Return (dms.ServerName)
        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message)
            Return String.Empty
        End Try
    End Function
    ''' <summary>
    ''' Either way fields 1 and 2 are blanked, so unchecking re-enables the boxes with empty values
    ''' and drops the date set on load.
    ''' </summary>
    Private Sub DmsCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox1.CheckedChanged
        Try
            DmsTextBox2.Enabled = Not DmsCheckBox1.Checked
            DmsTextBox3.Enabled = Not DmsCheckBox1.Checked
            dms.data("Data", 2) = String.Empty
            dms.data("Data", 1) = String.Empty
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmWebSvcApiGen_DmsCheckBox1_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        ' The same button acts as Close once a generate call has succeeded.
        If DmsButton1.Text = "Close" Then
            Me.Close()
            Exit Sub
        End If
        ' Field 4 is cleared first so no Ids from an earlier click remain. Row ac goes to value
        ' ac+1, so three selected rows fill values 1, 2 and 3, and a row that throws leaves its
        ' slot empty.
        dms.data("Data", 4) = ""
        For ac As Integer = 0 To rptFunctionsSelected.DataView.Count - 1
            Try
                dms.data("Data", 4, ac + 1) = rptFunctionsSelected.Item(ac, 0)
            Catch ex As Exception
            End Try
        Next
        dms.data("Data", 12) = apiKey
        ' ApiKeyResult is recreated and then replaced by the program's reply; field 1 equal to "1"
        ' means success.
        dms.CreateRecordOnly("ApiKeyResult")
        dms.record("ApiKeyResult") = dms.CallProg("WIN.GENERATE.WEBSVC.APIKEY", dms.record("Data"))
        If dms.data("ApiKeyResult", 1) = "1" Then DmsButton1.Text = "Close"
    End Sub
    Private Sub rptFunctionsAllowed_Load(sender As Object, e As EventArgs) Handles rptFunctionsAllowed.Load

    End Sub
    Private Sub rptFunctionsAllowed_RowSelected2(rowNo As Integer) Handles rptFunctionsAllowed.RowSelected2
        ChooseRow(rowNo)
    End Sub
    ''' <summary>
    ''' Appends a copy of the allowed row's Id and Function without checking for duplicates, so
    ''' choosing a function twice lists it twice.
    ''' </summary>
    Private Sub ChooseRow(rowNo As Integer)
        Dim newrow As DataRowView = rptFunctionsSelected.DataView.AddNew
        newrow.BeginEdit()
        newrow(0) = rptFunctionsAllowed.DataView(rowNo)(0)
        newrow(1) = rptFunctionsAllowed.DataView(rowNo)(1)
        newrow.EndEdit()
    End Sub
    Private _apiKey As String
    Public Property apiKey() As String
        Get
            Return _apiKey
        End Get
        Set(value As String)
            _apiKey = value
        End Set
    End Property

    ''' <summary>
    ''' Deleting removes the row from the view, so later rows shift down one index.
    ''' </summary>
    Private Sub rptFunctionsSelected_RowSelected2(rowNo As Integer) Handles rptFunctionsSelected.RowSelected2
        rptFunctionsSelected.DataView(rowNo).Row.Delete()
    End Sub
    Private Sub pnlData_Paint(sender As Object, e As PaintEventArgs) Handles pnlData.Paint

    End Sub

    Private Async Function Init() As Task(Of Task())
        dms.CreateRecordOnly("tmp")
        ' The value "all" in field 1 is the argument passed to the function-list program.
        dms.data("tmp", 1) = "all"
        Await rptFunctionsAllowed.PopulateCallAsync("WIN.WEBSERVICE.FUNCTION.LIST", dms.record("tmp"), False)
        rptFunctionsSelected.ClearReport()
        Dim ds As New DataSet
        Dim dv As DataView
        ' The two columns match the two values ChooseRow copies from the allowed list.
        Dim dt As DataTable = ds.Tables.Add("Data")
        With dt
            .Columns.Add("Id")
            .Columns.Add("Function")
            .AcceptChanges()
        End With
        dv = ds.DefaultViewManager.CreateDataView(dt)
        rptFunctionsSelected.DataSource = dv
        If apiKey <> "" Then
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = apiKey
            dms.record("Data") = dms.CallProg("WIN.WEBSERVICE.APIKEY.LOAD", dms.record("tmp"))
            dms.CreateRecordOnly("ApiKeyResult")
            ' Field 2 carries the key being edited.
            dms.data("ApiKeyResult", 2) = apiKey
            DmsButton1.Text = "Update Key"
            ' Each value in field 4 is an Id, matched against column 0 of the allowed list.
            ' It only works because that list was awaited and filled first.
            For ac As Integer = 1 To dms.Dcount("Data", 4)
                Dim funcId As String = CStr(dms.data("Data", 4, ac))
                ' The first matching row wins, and an Id with no match is skipped; stored Ids "3"
                ' and "7" each copy their one matching row.
                For r As Integer = 0 To rptFunctionsAllowed.DataView.Count - 1
                    If rptFunctionsAllowed.DataView(r)(0).ToString() = funcId Then
                        ChooseRow(r)
                        Exit For
                    End If
                Next
            Next
        End If
    End Function

End Class
