' Shows and edits a job card's contact methods in a grid: ten fixed contact slots read from field
' 73, plus any entries of field 25 that are not already among those slots. PopulateData rebuilds
' the grid's table from the clsDmsData record when the data control or record name is set, and
' when the data object raises RefreshData. Cell edits write straight back to the job card record,
' where field 25 lists the selected contacts and field 26 holds each one's times and type code at
' the same position. On validation, WriteChanges copies the edited fixed contacts into a temporary
' record and passes it to a server program, and then the grid is rebuilt.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports System.Web.Services
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Imports DorleVo

Public Class DmsContactMethodTablet
    Implements IDmsControl
    ''' <summary>
    ''' Name of the record in Dms that the contact fields are read from and written to.
    ''' </summary>
    Dim _jobCard As String = "Jobcard"
    Dim _dsContacts As DataSet
    Dim _dvContacts As DataView
    ''' <summary>
    ''' Declared WithEvents so that Dms_RefreshData can handle its RefreshData event.
    ''' </summary>
    Dim WithEvents Dms As clsDmsData
    ''' <summary>
    ''' _dContact holds the field-73 contacts by zero-based slot. ReDim (10) gives it eleven
    ''' elements, and the last one is never filled.
    ''' </summary>
    Public _dContact(), _dSelected() As String
    ''' <summary>
    ''' Assigned only in the Contact-cell handler, where it points at the same array as _dContact;
    ''' WriteChanges iterates it.
    ''' </summary>
    Dim _contacts() As String

    Public Property DmsDataControl As clsDmsData Implements DorleVo.IDmsControl.DmsDataControl
        Get
            Return Dms
        End Get
        Set(value As clsDmsData)
            Me.Dms = value
            PopulateData()
        End Set
    End Property

    Public Property RecordName As String
        Get
            Return _jobCard
        End Get
        Set(value As String)
            PopulateData()
        End Set
    End Property

    Private Sub PopulateData()
        Dim r, c, count, loc As Integer
        Try
            If IsNothing(Dms) Then Exit Sub
            Try
                ' The grid is detached from the previous view before a new DataSet replaces it.
                ' Any error from detaching is ignored.
                With DmsReport1
                    .DataSource = Nothing
                    .DataMember = Nothing
                End With
            Catch
            End Try

            _dsContacts = New DataSet
            Dim dt As DataTable = _dsContacts.Tables.Add("Data")
            With dt
                .Columns.Add("Selected", GetType(Boolean))
                .Columns.Add("Type", GetType(String))
                .Columns.Add("Contact", GetType(String))
                .Columns.Add("Times", GetType(String))

                .BeginLoadData()

                Dim objNew As DataRow
                Dim s, contdetails As String
                s = ""

                ' For slot c, field 73 value c is the contact. If locate finds it at position loc
                ' of field 25, the row is Selected and its times come from field 26, value loc,
                ' subvalue 1. For example, slot 3 found at position 2 takes its times from field
                ' 26, value 2.
                For c = 1 To 10
                    objNew = dt.NewRow
                    contdetails = Dms.data(_jobCard, 73, c)
                    Try
                        loc = Dms.locate(_jobCard, contdetails, 25)
                    Catch
                    End Try
                    ' An empty slot is never Selected, even when field 25 holds an empty value.
                    If contdetails = "" Then
                        loc = 0
                    End If
                    If loc > 0 Then
                        objNew("Selected") = True
                        objNew("Times") = Dms.data(_jobCard, 26, loc, 1)
                    Else
                        objNew("Selected") = False
                    End If
                    ' Grid row c - 1 is slot c. The edit handlers rely on this, treating row
                    ' handles below 10 as the fixed slots.
                    Select Case c
                        Case "1"
                            s = "Home Telephone"
                        Case "2"
                            s = "Home Fax"
                        Case "3"
                            s = "Home Email"
                        Case "4"
                            s = "Office No"
                        Case "5"
                            s = "Personal Mobile"
                        Case "6"
                            s = "Business Telephone"
                        Case "7"
                            s = "Business Fax"
                        Case "8"
                            s = "Business Email"
                        Case "9"
                            s = "Business DDI"
                        Case "10"
                            s = "Business Mobile"

                    End Select
                    objNew("Type") = s
                    objNew("Contact") = Dms.data(_jobCard, 73, c, 1)
                    .Rows.Add(objNew)

                    ReDim Preserve _dContact(10)
                    _dContact(c - 1) = Dms.data(_jobCard, 73, c, 1)
                Next

                ' This pass adds rows only for field 25 entries absent from field 73. Their type
                ' comes from the code in field 26 subvalue 2, and a code other than T, M or E
                ' leaves Type empty.
                count = Dms.Dcount(_jobCard, 25)
                c = 1
                Do While c <= count
                    If Dms.locate(_jobCard, Dms.data(_jobCard, 25, c), 73) = 0 Then
                        objNew = dt.NewRow
                        objNew("Selected") = True
                        objNew("Contact") = Dms.data(_jobCard, 25, c)
                        objNew("Times") = Dms.data(_jobCard, 26, c, 1)
                        Select Case Dms.data("JobCard", 26, c, 2)
                            Case "T"
                                objNew("Type") = "Other Telephone"
                            Case "M"
                                objNew("Type") = "Other Mobile"
                            Case "E"
                                objNew("Type") = "Other Email"
                        End Select
                        .Rows.Add(objNew)
                    End If
                    c += 1
                Loop

                ' Loaded rows are marked unchanged.
                .AcceptChanges()
                .EndLoadData()
            End With

            _dvContacts = _dsContacts.Tables("Data").DefaultView

            With DmsReport1
                .DataSource = _dvContacts
                .DataMember = "Data"
                .AutoWidthColumn()
            End With
        Catch ex As Exception
            WriteDiagnostics("DmsContactMethod.vb_PopulateData - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Dms_RefreshData() Handles Dms.RefreshData
        PopulateData()
    End Sub

    Private Sub WriteChanges()
        Try
            Dms.CreateRecordOnly("tmp")
            Dim cnt As Integer = DmsReport1.DataSource.Table.Rows.Count
            Dim column As Integer = 1
            Dms.NoEvents = True
            Try
                ' This keeps field 1 up to its first dot, so "1234.5" becomes "1234". With no dot,
                ' IndexOf returns -1 and Substring throws, so the catch copies the whole value.
                Dms.data("tmp", 1) = Dms.data(_jobCard, 1).Substring(0, Dms.data(_jobCard, 1).IndexOf("."))
            Catch
                Dms.data("tmp", 1) = Dms.data(_jobCard, 1)
            End Try
            'Copy the contact details into the temporary record
            For Each val As String In _contacts
                ' Column starts at 1, so the first contact lands in field 2. The eleven array
                ' elements fill fields 2 to 12.
                column = column + 1
                Dms.data("tmp", column) = val
            Next
            ' Event raising stays off while the temporary record is built. The Finally block turns
            ' it back on even when this call fails.
            Dms.CallProg("WIN.UPDATE.CONTACT.DETAILS", Dms.record("tmp"))

        Catch ex As Exception
            WriteDiagnostics("DmsContactMethod_WriteChanges - Error: " & ex.Message)
        Finally
            If Not IsNothing(Dms) Then Dms.NoEvents = False
        End Try
    End Sub

    Private Sub WriteDiagnostics(ex As String)
    End Sub

    Private Sub DmsContactMethod_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Column 1 is the Type column of the table built by PopulateData.
            Me.DmsReport1.EditColumn(1, False)
        Catch ex As Exception
            WriteDiagnostics("DmsContactMethod_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsContactMethod_Validating(sender As Object, e As CancelEventArgs) Handles Me.Validating
        Try
            ' Changes are written before the rebuild so that the grid reloads from the updated
            ' record.
            WriteChanges()
            PopulateData()
        Catch ex As Exception
            WriteDiagnostics("DmsContactMethod_Validating - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub BtnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            Dim objNew As DataRow
            ' The new row exists only in the grid until its cells are edited. Because "Other"
            ' matches none of the type keywords, selecting it later stores type code T.
            objNew = _dsContacts.Tables("Data").NewRow
            objNew("Type") = "Other"
            objNew("Selected") = True
            _dsContacts.Tables("Data").Rows.Add(objNew)
            _dsContacts.AcceptChanges()
        Catch ex As Exception
            WriteDiagnostics("DmsContactMethod.vb_btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsReport1_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles DmsReport1.CellValueChanged
        Try
            ' Row handles are used directly as indexes into the bound table's rows and, for the
            ' first ten rows, into the field-73 slots.
            Select Case e.Column.Name
                Case "colSelected" ''''COLUMN 0
                    Dim strCurrent As String = e.Value.ToString
                    Dim loc As Integer
                    ' Unchecking removes the contact's value from field 25 and the value at the
                    ' same position from field 26, which keeps the two fields aligned.
                    If e.Value.ToString = False Then
                        Dim _dContactNu As String = DmsReport1.DataSource.Table.Rows(e.RowHandle)(2)

                        loc = Dms.locate(_jobCard, _dContactNu, 25)
                        ' A blank contact, or one not found in field 25, deletes nothing.
                        If _dContactNu = "" Or loc = 0 Then Exit Sub
                        Dms.Delete(_jobCard, 25, loc)
                        Dms.Delete(_jobCard, 26, loc)
                    Else
                        ' Checking appends at the position after the last entry of field 25. Only
                        ' rows below 10 write the contact there, but the times and type code are
                        ' written at that position for any row.
                        loc = Dms.Dcount(_jobCard, 25) + 1
                        If e.RowHandle < 10 Then Dms.data(_jobCard, 25, loc) = DmsReport1(e.RowHandle, 2)
                        Try
                            Dms.data(_jobCard, 26, loc, 1) = DmsReport1(e.RowHandle, 3)
                        Catch
                        End Try

                        ' Later tests override earlier ones. "Business Fax" gets T through the Fax
                        ' test, "Home Email" gets E, and a label that matches nothing is left
                        ' blank and then defaults to T.
                        If DmsReport1(e.RowHandle, 1).Contains("Telephone") Then Dms.data("JobCard", 26, loc, 2) = "T"
                        If DmsReport1(e.RowHandle, 1).Contains("Mobile") Then Dms.data("JobCard", 26, loc, 2) = "M"
                        If DmsReport1(e.RowHandle, 1).Contains("Email") Then Dms.data("JobCard", 26, loc, 2) = "E"
                        If DmsReport1(e.RowHandle, 1).Contains("Fax") Then Dms.data("JobCard", 26, loc, 2) = "T"
                        If Dms.data("JobCard", 26, loc, 2) = "" Then Dms.data("JobCard", 26, loc, 2) = "T"


                    End If
                Case "colType" ''''COLUMN 1

                Case "colContact" ''''COLUMN 2
                    Dim strVal As String = e.Value.ToString
                    ' Only the ten fixed slots are stored. Row 4, Personal Mobile, writes field 73
                    ' value 5.
                    If e.RowHandle >= 10 Then Exit Select
                    ReDim Preserve _dContact(10)
                    _dContact(e.RowHandle) = strVal
                    ' _contacts now shares the _dContact array, so WriteChanges sees every slot
                    ' edited so far.
                    _contacts = _dContact
                    Dms.data(_jobCard, 73, e.RowHandle + 1) = strVal
                Case "colTimes" ''''COLUMN 3
                    Dim strVal As String = e.Value.ToString
                    Dim strLoc As String = DmsReport1.DataSource.Table.Rows(e.RowHandle)(2)
                    ' The view's table and the "Data" table are the same table. Editing Times on
                    ' an unselected row therefore marks it selected there and, for fixed rows,
                    ' appends the contact to field 25.
                    If DmsReport1.DataSource.Table.Rows(e.RowHandle)(0) = False Then
                        DmsReport1.DataSource.Table.Rows(e.RowHandle)(0) = True
                        _dsContacts.Tables("Data").Rows(e.RowHandle)(0) = True
                        _dsContacts.AcceptChanges()
                        Dim loc As Integer = Dms.Dcount(_jobCard, 25) + 1
                        If e.RowHandle < 10 Then Dms.data(_jobCard, 25, loc) = DmsReport1(e.RowHandle, 2)

                    End If
                    ' The times go to field 26 at whatever position the row's contact occupies in
                    ' field 25.
                    Dim loc1 As Integer = Dms.locate(_jobCard, strLoc, 25)
                    Dms.data(_jobCard, 26, loc1, 1) = strVal


            End Select
        Catch ex As Exception
            WriteDiagnostics("DmsReport1_CellValueChanged - Error: " & ex.Message)
        End Try
    End Sub

End Class
