' Shows a job card's contact methods in a grid and writes ticks and edits back through a
' clsDmsData object. PopulateData builds a four-column table (Selected, Type, Contact, Times). Ten
' fixed rows come from values 1 to 10 of field 73, and each field 25 value not found in field 73
' becomes an extra row. A row is ticked when its contact is in field 25, whose times and type code
' sit in field 26 at the same position. Cell edits update field 73 and add or delete field 25/26
' entries; validation sends the standard contacts to the WIN.UPDATE.CONTACT.DETAILS program
' through a temporary record and then rebuilds the grid, as does the data object's RefreshData
' event.
Imports DorleVo
Imports DmsManufacturerInterfaces.DmsManufacturerInterfaces
Imports System.ComponentModel

Public Class DmsContactMethod
    Inherits System.Windows.Forms.UserControl
    Implements DorleVo.IDmsControl
    ''' <summary>
    ''' Data object that every read and write goes through; WithEvents lets dms_RefreshData handle
    ''' its RefreshData event, and setting it through DmsDataControl rebuilds the grid.
    ''' </summary>
    Private WithEvents dms2 As DorleVo.clsDmsData
    ''' <summary>
    ''' Contacts of the ten standard rows: index 0 is Home Telephone through index 9 Business
    ''' Mobile, matching values 1 to 10 of field 73; ReDim sizes it to 11 elements.
    ''' </summary>
    Public _dContact() As String
    Public _dSelected() As String
    ''' <summary>
    ''' Set to the same array as _dContact after a contact edit; WriteChanges copies it into the tmp
    ''' record.
    ''' </summary>
    Dim _Contacts() As String

    ''' <summary>
    ''' Record name passed to most data calls and returned by RecordName; several calls use the
    ''' literal "JobCard" instead.
    ''' </summary>
    Private JobCard As String = "Jobcard"
    ''' <summary>
    ''' Rebuilt by PopulateData and UpdateJob; cell edits keep its Data table in step with the
    ''' grid's source.
    ''' </summary>
    Dim dsContacts As DataSet
    Dim dvContacts As DataView

    Public Property DmsDataControl() As DorleVo.clsDmsData Implements DorleVo.IDmsControl.DmsDataControl
        Get
            Return dms2
        End Get
        Set(ByVal Value As DorleVo.clsDmsData)
            dms2 = Value
            PopulateData()
        End Set
    End Property

    Public Property RecordName() As String
        Get
            Return JobCard
        End Get
        Set(ByVal Value As String)
            ' The setter ignores the new value and only reloads the grid, so the record name stays
            ' fixed.
            PopulateData()
        End Set
    End Property

    Private Sub DmsContactMethod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Index 2 is the Contact column's position in the table PopulateData builds.
            DmsReport1.EditColumn(2, True)
        Catch exception As Exception
            WriteDiagnostics("DmsContactMethod_Load - Error: " & exception.Message)
        End Try
    End Sub

    Private Sub DmsContactMethod_Validating(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Validating
        Try
            ' Persist first, then reload, so the grid shows what the data object holds after the
            ' update program ran.
            WriteChanges()
            PopulateData()
        Catch exception As Exception
            WriteDiagnostics("DmsContactMethod_Validating - Error: " & exception.Message)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Adds a ticked row of type Other with empty Contact and Times; AcceptChanges commits
            ' it as an unchanged row.
            Dim r As DataRow = dsContacts.Tables("Data").NewRow
            r("Type") = "Other"
            r("Selected") = True
            dsContacts.Tables("Data").Rows.Add(r)
            dsContacts.AcceptChanges()
        Catch ex As Exception
            WriteDiagnostics("DmsContactMethod.vb_btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsReport1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles DmsReport1.CellValueChanged
        ' e.RowHandle serves as the row index in both the grid source and dsContacts, so this
        ' relies on grid order matching table order.
        Try

            If e.Column.Name = "colContact" Then
                Dim StrContact As String = e.Value.ToString
                DmsReport1.DataSource.Table.Rows(e.RowHandle).Item(2) = StrContact
                dsContacts.Tables("Data").Rows(e.RowHandle).Item(2) = StrContact
                dsContacts.AcceptChanges()
                ' Only the ten standard rows 0 to 9 are held in field 73; an extra row stops here.
                If e.RowHandle >= 10 Then Exit Sub
                ReDim Preserve _dContact(10)
                _dContact(e.RowHandle) = StrContact
                _Contacts = _dContact
                ' Field 73 values are 1-based, so row handle 3 (Office No) writes value 4.
                dms2.data(JobCard, 73, e.RowHandle + 1) = StrContact
            End If
            If e.Column.Name = "colSelected" Then
                Dim strSelectedValue As String = e.Value.ToString
                DmsReport1.DataSource.Table.Rows(e.RowHandle).Item(0) = strSelectedValue
                dsContacts.Tables("Data").Rows(e.RowHandle).Item(0) = strSelectedValue
                dsContacts.AcceptChanges()
                ' Unticking removes the contact from field 25 and the value at the same position
                ' in field 26, keeping both aligned.
                If CBool(e.Value.ToString) = False Then
                    Dim SelectContact As String = DmsReport1.DataSource.Table.Rows(e.RowHandle).Item(2)

                    ' An empty contact, or one not found in field 25, deletes nothing.
                    Dim selectedrow As Integer = dms2.locate(JobCard, SelectContact, 25, 0)
                    If SelectContact = "" Then selectedrow = 0
                    If selectedrow > 0 Then
                        dms2.Delete(JobCard, 25, selectedrow)
                        dms2.Delete(JobCard, 26, selectedrow)
                    End If
                Else
                    ' Ticking appends: with three values already in field 25, n is 4.
                    Dim n As Integer = dms2.Dcount(JobCard, 25, 0) + 1
                    If e.RowHandle < 10 Then
                        dms2.data(JobCard, 25, n) = DmsReport1.Item(e.RowHandle, 2)
                    End If
                    Try
                        ' Sub-value 1 of field 26 holds the Times column (index 3); a failed write
                        ' is ignored.
                        dms2.data(JobCard, 26, n, 1) = DmsReport1.Item(e.RowHandle, 3)
                    Catch

                    End Try
                    Try
                        ' The type code follows the fixed row order: rows 0 and 5 are telephones
                        ' (T), 4 and 9 mobiles (M), 2 and 7 emails (E).
                        If e.RowHandle = 0 Or e.RowHandle = 5 Then
                            dms2.data("JobCard", 26, n, 2) = "T"
                        End If
                        If e.RowHandle = 4 Or e.RowHandle = 9 Then
                            dms2.data("JobCard", 26, n, 2) = "M"
                        End If
                        If e.RowHandle = 2 Or e.RowHandle = 7 Then
                            dms2.data("JobCard", 26, n, 2) = "E"
                        End If
                        ' Fax, Office No and DDI rows get no code above, so they default to T.
                        If dms2.data("JobCard", 26, n, 2) = "" Then
                            dms2.data("JobCard", 26, n, 2) = "T"
                        End If
                    Catch

                    End Try

                End If
            End If

        Catch exception As Exception
            WriteDiagnostics("DmsReport1_CellValueChanged - Error: " & exception.Message)
        End Try
    End Sub

    Private Sub PopulateData()
        ' Rebuilds the table from scratch on each call; nothing happens until a data object is
        ' set, and the grid is unbound first so it can take the new view.
        Try
            Dim tmpArray As Integer
            If IsNothing(dms2) Then Exit Sub
            Try
                DmsReport1.DataSource = Nothing
                DmsReport1.DataMember = Nothing
            Catch
            End Try
            'Create a new dataset.
            dsContacts = New DataSet()
            Dim newTable As DataTable = dsContacts.Tables.Add("Data")
            With newTable
                .Columns.Add("Selected", GetType(System.Boolean))
                .Columns.Add("Type", GetType(System.String))
                .Columns.Add("Contact", GetType(System.String))
                .Columns.Add("Times", GetType(System.String))
                .BeginLoadData()

                Dim drContact As DataRow
                Dim i As Integer
                Dim res As String = ""
                'load the report first 10 default rows
                For i = 1 To 10
                    drContact = .NewRow
                    ' Value i of field 73 is the contact for standard row i.
                    Dim strC As String = dms2.data(JobCard, 73, i)
                    Try
                        ' locate gives the contact's position in field 25, or 0 when absent; that
                        ' position picks its Times from field 26.
                        tmpArray = dms2.locate(JobCard, strC, 25, 0)

                    Catch
                    End Try
                    If strC = "" Then
                        tmpArray = 0
                    End If
                    Dim strJC As String = dms2.data(JobCard, 25)
                    If tmpArray > 0 Then
                        drContact("Selected") = True
                        drContact("Times") = dms2.data(JobCard, 26, tmpArray, 1)
                    Else
                        drContact("Selected") = False
                    End If
                    ' Row labels follow i; for example, i = 6 gives Business Telephone.
                    Select Case i
                        Case "1"
                            res = "Home Telephone"
                        Case "2"
                            res = "Home Fax"
                        Case "3"
                            res = "Home Email"
                        Case "4"
                            res = "Office No"
                        Case "5"
                            res = "Personal Mobile"
                        Case "6"
                            res = "Business Telephone"
                        Case "7"
                            res = "Business Fax"
                        Case "8"
                            res = "Business Email"
                        Case "9"
                            res = "Business DDI"
                        Case "10"
                            res = "Business Mobile"
                    End Select
                    drContact("Type") = res
                    drContact("Contact") = dms2.data(JobCard, 73, i)
                    .Rows.Add(drContact)
                    ReDim Preserve _dContact(10)
                    ' Fills indices 0 to 9, so _dContact(i - 1) lines up with field 73 value i.
                    _dContact(i - 1) = dms2.data(JobCard, 73, i)
                Next
                'add extra contacts
                Dim c As Integer = dms2.Dcount(JobCard, 25, 0)
                For i = 1 To c
                    ' Only field 25 values with no match in field 73 become extra rows, so ticked
                    ' standard contacts are not shown twice.
                    If dms2.locate(JobCard, dms2.data(JobCard, 25, i), 73, 0) = 0 Then
                        drContact = .NewRow
                        drContact("Selected") = True
                        drContact("Contact") = dms2.data(JobCard, 25, i)
                        drContact("Times") = dms2.data(JobCard, 26, i, 1)
                        ' Sub-value 2 of field 26 holds the type code: T, M or E gives an Other
                        ' label, and any other code leaves Type empty.
                        Select Case dms2.data("JobCard", 26, i, 2)
                            Case "T"
                                drContact("Type") = "Other Telephone"
                            Case "M"
                                drContact("Type") = "Other Mobile"
                            Case "E"
                                drContact("Type") = "Other Email"
                        End Select
                        .Rows.Add(drContact)
                    End If
                Next
                ' Commits the loaded rows so the table starts with no pending changes.
                .AcceptChanges()
                .EndLoadData()

                dvContacts = dsContacts.Tables("Data").DefaultView
                With DmsReport1
                    .DataSource = dvContacts
                    .DataMember = "Data"
                    .AutoWidthColumn()
                End With

            End With

        Catch ex As Exception
            WriteDiagnostics("DmsContactMethod.vb_PopulateData - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads whenever the data object raises RefreshData.
    ''' </summary>
    Private Sub dms_RefreshData() Handles dms2.RefreshData
        PopulateData()
    End Sub

    ' JC needs multiple rows.
    Private Sub UpdateJob()
        ' Rewrites fields 25 and 26 from the ticked grid rows: both are cleared, then each ticked
        ' row is appended in grid order, so field 25 positions follow the grid.
        Try
            ' ToTable copies the view into a new table that keeps the name Data, which the
            ' Tables("Data") lookups below rely on.
            Dim printDataTable As DataTable = DmsReport1.DataSource.ToTable
            dsContacts = New DataSet()
            dsContacts.Tables.Add(printDataTable)
            Dim mm As Integer = dsContacts.Tables("Data").Rows.Count
            Dim cox As Integer = 0
            Dim n As Integer
            ' NoEvents stays on while the fields change and is switched off after the loop.
            dms2.NoEvents = True
            dms2.data(JobCard, 25, 0) = ""
            dms2.data(JobCard, 26, 0) = ""
            For Each r As DataRow In dsContacts.Tables("Data").Rows
                cox = cox + 1
                If r("Selected") = True Then
                    ' The first ten rows are the standard ones; for extra rows the writes are
                    ' wrapped, so one failed write does not stop the loop.
                    If cox <= 10 Then
                        n = dms2.Dcount(JobCard, 25, 0) + 1
                        dms2.data(JobCard, 25, n) = r("Contact")
                        Try
                            dms2.data(JobCard, 26, n, 1) = r("Times")
                        Catch
                        End Try
                        ' Codes come from the Type text, and later checks win, so "Other Mobile"
                        ' gives M; labels with none of the words fall back to T.
                        If r("Type").ToString.IndexOf("Telephone") >= 0 Then
                            dms2.data("JobCard", 26, n, 2) = "T"
                        End If
                        If r("Type").ToString.IndexOf("Mobile") >= 0 Then
                            dms2.data("JobCard", 26, n, 2) = "M"
                        End If
                        If r("Type").ToString.IndexOf("Email") >= 0 Then
                            dms2.data("JobCard", 26, n, 2) = "E"
                        End If
                        If dms2.data("JobCard", 26, n, 2) = "" Then
                            dms2.data("JobCard", 26, n, 2) = "T"
                        End If
                    Else
                        n = dms2.Dcount(JobCard, 25, 0) + 1
                        Try
                            dms2.data(JobCard, 25, n) = r("Contact")
                        Catch
                        End Try
                        Try
                            dms2.data(JobCard, 26, n, 1) = r("Times")
                            If r("Type").ToString.IndexOf("Telephone") >= 0 Then
                                dms2.data("JobCard", 26, n, 2) = "T"
                            End If
                            If r("Type").ToString.IndexOf("Mobile") >= 0 Then
                                dms2.data("JobCard", 26, n, 2) = "M"
                            End If
                            If r("Type").ToString.IndexOf("Email") >= 0 Then
                                dms2.data("JobCard", 26, n, 2) = "E"
                            End If
                            If dms2.data("JobCard", 26, n, 2) = "" Then
                                dms2.data("JobCard", 26, n, 2) = "T"
                            End If
                        Catch

                        End Try
                    End If
                End If
            Next
            dms2.NoEvents = False
        Catch ex As Exception
            WriteDiagnostics("DmsContactMethod.vb_UpdateJob - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub WriteChanges()
        ' Builds a tmp record, with the job card key in field 1 and the standard contacts in field
        ' 73 order from field 2 on, and passes it to the update program.
        Try
            dms2.CreateRecordOnly("tmp")
            Dim cc As Integer = DmsReport1.DataSource.Table.Rows.Count
            Dim i As Integer = 1
            dms2.NoEvents = True
            Try
                ' Keeps the text before the first dot, so 1234.5 gives 1234; with no dot, IndexOf
                ' returns -1, Substring throws and the catch copies the whole value.
                dms2.data("tmp", 1) = dms2.data(JobCard, 1).Substring(0, dms2.data(JobCard, 1).IndexOf("."))
            Catch
                dms2.data("tmp", 1) = dms2.data(JobCard, 1)
            End Try
            ' _Contacts(0), Home Telephone, goes to field 2, _Contacts(1) to field 3, and so on.
            For Each o As String In _Contacts
                i = i + 1
                dms2.data("tmp", i) = o
            Next
            dms2.CallProg("WIN.UPDATE.CONTACT.DETAILS", dms2.record("tmp"))
        Catch exception As Exception
            WriteDiagnostics("DmsContactMethod_WriteChanges - Error: " & exception.Message)
        Finally
            ' Finally turns events back on even when the update fails.
            If Not IsNothing(dms2) Then dms2.NoEvents = False
        End Try
    End Sub

    ''' <summary>
    ''' Empty body: every message passed here is discarded, so caught errors leave no record.
    ''' </summary>
    Private Sub WriteDiagnostics(ByVal ex As String)
    End Sub

End Class
