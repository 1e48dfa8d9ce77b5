''' <summary>
''' Shows one branch's records from a delimited data string, one at a time, with each record's
''' details fetched separately, and lets the user step through the records or search them by name or
''' registration. Load parses DataString into the "data" record, reads the record count for
''' BranchNumber, then calls GetInfo to fill the labels and history table for the record at
''' _current. The previous and next buttons and a results-row click all change _current and call
''' GetInfo again, so _current is the state they share. PerformSearch scans records 1 to _max and
''' lists matches, with each record's number in the third results column for the row click to read
''' back.
''' </summary>
Public Class frmMimetoOverview
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' The caller sets these three fields before the form loads, because Load reads all of them to
    ''' parse the data and pick the branch.
    ''' </summary>
    Public DataString As String
    Public Branchname As String
    Public BranchNumber As Integer
    ''' <summary>
    ''' The 1-based position of the record on display, kept between 1 and _max by the navigation
    ''' buttons.
    ''' </summary>
    Dim _current As Integer = 1
    ''' <summary>
    ''' The number of records for the branch, read from the data string in Load.
    ''' </summary>
    Dim _max As Integer = 1

    Private Sub frmMimetoOverview_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Text = "Aftersales Contact Management - " & Branchname & " Overview"

            ' The whole string is loaded into the "data" record so every later read can address it
            ' by field, branch position and record position.
            dms.CreateRecordOnly("data")
            dms.record("data").StringVal = DataString
            ' Field 2 at the branch position holds the record count; if it is not numeric, Parse
            ' throws and the rest of Load is skipped.
            _max = Integer.Parse(dms.data("data", 2, BranchNumber, 0))

            ' The first record is shown at once, because _current starts at 1.
            GetInfo()

            With dmsTblResults
                ' Four columns match the four values PerformSearch puts in each row: name,
                ' registration, record number and ID.
                .Cols = 4
                .ColHeaderDesc(1) = "Customer"
                .ColHeaderDesc(2) = "Registration Number"
                .ColHeaderDesc(3) = "Record No"
                .ColHeaderDesc(4) = "ID"
                .ColWidth(1) = 280
                .ColJustification(2) = HorizontalAlignment.Center
                .ColJustification(3) = HorizontalAlignment.Right
            End With

            With dmTblHist
                .ClearTable()
                .ColHeaderDesc(1) = "Method"
                .ColHeaderDesc(2) = "Predicted"
                .ColHeaderDesc(3) = "Actioned"
                .ColHeaderDesc(4) = "Staff"
                .ColHeaderDesc(5) = "Info"
                .ColJustification(2) = HorizontalAlignment.Center
                .ColJustification(3) = HorizontalAlignment.Center
            End With

            ' Runs last, so it recolours the panels after the rest of the setup.
            Recolour()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoOverview.frmMimetoOverview_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub GetInfo()
        Try
            Dim iversion As Integer = _current
            ' The record's field 3 value is the key passed to the details program below.
            Dim IdChar As String = dms.data("data", 3, BranchNumber, iversion)

            ' For example, the second of five records shows "2/5".
            lblRecNo.Text = _current.ToString & "/" & _max.ToString
            lblHeader.Text = dms.data("data", 3, BranchNumber, iversion) & " "
            ' Name parts are stored with "~" between them and are shown with spaces.
            lblHeader.Text &= dms.data("data", 5, BranchNumber, iversion).Replace("~", " ") & " "
            lblHeader.Text &= dms.data("data", 4, BranchNumber, iversion)

            dms.CreateRecordOnly("args")
            ' The key goes into field 1 of a fresh "args" record, the argument for the call below.
            dms.data("args", 1, 0, 0) = IdChar

            dms.CreateRecordOnly("info")
            ' The returned record replaces "info" in full, so each label below reads only this
            ' record's values.
            dms.record("info") = dms.CallProg("WIN.MIMETO.INFO", dms.record("args"))

            lblFUType.Text = dms.data("info", 1, 0, 0)
            lblDateOn.Text = dms.data("info", 2, 0, 0)
            lblLastAction.Text = dms.data("info", 3, 0, 0)
            lblBookDat.Text = dms.data("info", 4, 0, 0)
            lblApptDate.Text = dms.data("info", 5, 0, 0)
            ' Field 6 holds two values, read here as position 1 and position 2.
            lblBlMob.Text = dms.data("info", 6, 1, 0)
            lblBlEmail.Text = dms.data("info", 6, 2, 0)
            lblLastInv.Text = dms.data("info", 7, 0, 0)
            lblNextMot.Text = dms.data("info", 13, 0, 0)
            lblNextService.Text = dms.data("info", 14, 0, 0)
            lblNextVhc.Text = dms.data("info", 15, 0, 0)
            ' The address values are joined with ", " so a multi-part address fits on one label.
            lblAdrr.Text = dms.data("info", 16, 0, 0).Replace(DorleVo.clsDmsData.VM, ", ")
            lblVeh.Text = dms.data("info", 17, 0, 0)
            lblTel.Text = dms.data("info", 18, 0, 0)
            lblEmail.Text = dms.data("info", 19, 0, 0)
            lblMobile.Text = dms.data("info", 20, 0, 0)
            lblBookRef.Text = dms.data("info", 22, 0, 0)

            dmTblHist.ClearTable()
            ' Fields 8 to 12 run in parallel, one value per history entry, and the count of field
            ' 8 sets the number of rows; with no entries the table stays empty.
            For i As Integer = 1 To dms.Dcount("info", 8, 0)
                Dim method As String = dms.data("info", 8, i, 0)
                Dim predicted As String = dms.data("info", 9, i, 0)
                Dim actioned As String = dms.data("info", 10, i, 0)
                Dim staff As String = dms.data("info", 11, i, 0)
                Dim info As String = dms.data("info", 12, i, 0)
                Dim Data() As String = {method, predicted, actioned, staff, info}
                dmTblHist.AddRow(Data, False, False)
            Next

            Dim recDetails() As String = dms.record("info").StringVal.Split(DorleVo.clsDmsData.AM)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoOverview.GetInfo - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try
            ' At the first record the position stays at 1, but the details are still fetched
            ' again.
            If _current > 1 Then _current -= 1
            GetInfo()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoOverview.DmsButton2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton3.Click
        Try
            ' At the last record the position stays at _max, so it never goes past the record
            ' count.
            If _current < _max Then _current += 1
            GetInfo()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoOverview.DmsButton3_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            ' A search runs only when at least one of the two search fields has text.
            If dms.data("search", 1, 0, 0) <> "" Or dms.data("search", 2, 0, 0) <> "" Then
                PerformSearch()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoOverview.DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub PerformSearch()
        Try
            ' Name terms are upper-cased and split on single spaces, so "jane doe" becomes the
            ' terms JANE and DOE.
            Dim criteria() As String = dms.data("search", 2, 0, 0).ToUpper.Split(" "c)

            ' Spaces are removed and case is raised on both sides, so "ab12 cde" matches a stored
            ' "AB12 CDE".
            Dim reg As String = dms.data("search", 1, 0, 0).ToUpper.Replace(" ", "")
            Dim at_reg As Boolean = reg <> ""
            Dim at_criteria As Boolean = criteria.Length > 0

            If at_reg = False And at_criteria = False Then Exit Sub

            dmsTblResults.ClearTable()

            With dmsTblResults
                ' Every record of the branch is scanned, from 1 to the count read in Load.
                For iVersion As Integer = 1 To _max
                    Dim Matched As Boolean = False
                    Dim vVeh As String = dms.data("data", 4, BranchNumber, iVersion).Replace(" ", "").ToUpper
                    ' The customer name is split on "~" into parts that are each matched against
                    ' every term.
                    Dim vCust() As String = dms.data("data", 5, BranchNumber, iVersion).ToUpper.Split("~"c)

                    If at_criteria = True Then
                        For j As Integer = 0 To vCust.Length - 1
                            Dim part As String = vCust(j)
                            For k As Integer = 0 To criteria.Length - 1
                                Dim scriteria As String = criteria(k)
                                ' An empty term, such as one made by two spaces in a row, ends the
                                ' term loop for this name part.
                                If scriteria.Length = 0 Then Exit For
                                ' This is a substring match, and only the first matching part and
                                ' term pair adds a row, so one record is listed once.
                                ' For example, the name JANE~DOE searched with "J D" gives one
                                ' row, although JANE matches J and DOE matches D.
                                If Matched = False AndAlso part.IndexOf(scriteria) >= 0 Then
                                    Matched = True
                                    Dim Data() As String = {dms.data("data", 5, BranchNumber, iVersion).Replace("~", " "), dms.data("data", 4, BranchNumber, iVersion), iVersion.ToString, dms.data("data", 3, BranchNumber, iVersion)}
                                    dmsTblResults.AddRow(Data, False, False)
                                End If
                            Next
                        Next
                    End If

                    ' The registration is checked only when the name did not match, so a record
                    ' that matches both is listed once.
                    If at_reg = True AndAlso Matched = False Then
                        If vVeh <> "" Then
                            If reg.Length = 0 Then Exit For
                            If vVeh.IndexOf(reg) >= 0 Then
                                Dim Data() As String = {dms.data("data", 5, BranchNumber, iVersion).Replace("~", " "), dms.data("data", 4, BranchNumber, iVersion), iVersion.ToString, dms.data("data", 3, BranchNumber, iVersion)}
                                dmsTblResults.AddRow(Data, False, False)
                            End If
                        End If
                    End If
                Next
            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoOverview.PerformSearch - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub dmsTblResults_RowClick(ByVal RowNo As Integer) Handles dmsTblResults.RowClick
        Try
            ' Column 3 holds the record number that PerformSearch wrote, so the clicked row
            ' selects that record.
            _current = Integer.Parse(dmsTblResults.data(RowNo, 3, 1))
            GetInfo()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoOverview.dmsTblResults_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Panel6_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel6.Paint

    End Sub

    Private Sub Recolour()
        Try
            ' Only panels directly under Panel2 whose names start with "Panel" are recoloured,
            ' together with their direct child controls; deeper controls keep their colours.
            For Each ctl As Control In Panel2.Controls
                If ctl.Name.StartsWith("Panel") = True Then
                    For Each ctl1 As Control In ctl.Controls
                        ctl.BackColor = Color.WhiteSmoke
                        ctl1.BackColor = Color.WhiteSmoke
                    Next
                End If
            Next
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoOverview.Recolour - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
