''' <summary>
''' Lists the reports for one department and, when a report is picked, builds its input fields on
''' the selection tab; the button then runs that report and shows the result tab. Picking a row
''' reads the report's definition record and creates a label plus text box, a check box, or a label
''' plus lookup for each field. Every generated control is bound to the same fresh "reportDetails"
''' record, so what the user types is collected there and passed to the report's call. The layout
''' cursor fields are shared by all the Create methods and must be reset before each rebuild.
''' </summary>
Public Class frmReporting
    ''' <summary>
    ''' Set by the constructor and sent on load as attribute 1 of the "tmp" record, which filters
    ''' the report list.
    ''' </summary>
    Dim _Department As String


    Private Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2

        ' Column 0 of the selected grid row holds the report name, which is the key used to read
        ' its definition from DMS.TEXT.
        Dim reportName As String = DmsReport1.Item(rowNo, 0)

        dms.createrecord("Report", "DMS.TEXT", reportName, clsDmsData.ReadAction.ReadRecord)

        Dim fieldType As String

        ' Old controls are taken off the tab and disposed before the arrays are erased; otherwise
        ' they would stay on screen under the new ones.
        RemoveUserDefinedControls(_userDefinedLabels)
        RemoveUserDefinedControls(_userDefinedTextBoxes)
        RemoveUserDefinedControls(_userDefinedCheckBoxes)
        RemoveUserDefinedControls(_userDefinedLookups)
        Erase _userDefinedLabels, _userDefinedTextBoxes, _userDefinedCheckBoxes, _userDefinedLookups
        ResetUserDefinedFieldPosition()

        ' A new blank record gives the freshly bound controls empty starting values.
        dms.CreateRecordOnly("reportDetails")

        ' Field count comes from the values of attribute 2. For field i, attribute 2 gives the
        ' label, 3 the type code, 5 the lookup item name and 6 the allow-add flag, and the control
        ' binds to attribute i of reportDetails.
        For i As Integer = 1 To dms.Dcount("Report", 2, 0)
            fieldType = dms.data("Report", 3, i, 0)
            Select Case fieldType
                Case "S", "N", "D", "M", "T", "X"
                    CreateTextField(dms.data("Report", 2, i, 0), dms.data("Report", 3, i, 0), i)
                Case "B"
                    CreateCheckBox(dms.data("Report", 2, i, 0), i)
                Case "L"
                    ' A value of "1" in attribute 6 lets the user create new lookup entries.
                    CreateLookup(dms.data("Report", 2, i, 0), i, dms.data("Report", 5, i, 0), IIf(dms.data("Report", 6, i, 0) = "1", True, False))
            End Select
        Next

        Me.XtraTabControl1.SelectedTabPage = tabReportSelection

    End Sub


    Public Sub New(Department As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _Department = Department
    End Sub

    ''' <summary>
    ''' The layout cursor: the current row's top edge and the 1-based column; both are advanced by
    ''' CalculateUserDefinedFieldLocation.
    ''' </summary>
    Private _userDefinedTopPosition As Integer
    Private _userDefinedColumnNumber As Integer
    ''' <summary>
    ''' Each array is indexed by field number minus one, so slots for fields of another kind stay
    ''' Nothing.
    ''' </summary>
    Private _userDefinedLabels() As DmsLabel
    Private _userDefinedTextBoxes() As DmsTextBox
    Private _userDefinedCheckBoxes() As DmsCheckBox
    Private _userDefinedLookups() As DmsLookup

    Private Sub CreateTextField(labelText As String, dataType As String, amc As Integer)
        Try

            'Basic layout: labels go in a column at x=16, text boxes go next to them at x=160
            CreateLabel(labelText, amc)
            CreateTextBox(dataType, amc)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreateTextBox(dataType As String, fieldNo As Integer)
        Try
            ' Grows the array to fieldNo slots and keeps controls already created for earlier
            ' fields.
            ReDim Preserve _userDefinedTextBoxes(0 To fieldNo - 1)
            _userDefinedTextBoxes(fieldNo - 1) = New DmsTextBox()
            With _userDefinedTextBoxes(fieldNo - 1)
                ' Amc ties the box to attribute fieldNo of reportDetails, value 1.
                .Amc = fieldNo
                .Vmc = 1
                .Location = CalculateUserDefinedFieldLocation(160, False, fieldNo)
                .MultiLine = False
                .Name = "DmsTextBox" & fieldNo
                .Password = False
                .RecordName = "reportDetails"
                .Size = New System.Drawing.Size(150, 24)
                .Svmc = 0
                .TabIndex = fieldNo

                Select Case dataType
                    Case "S"
                        .Type = DorleVo.DmsTextBox.DataType.Text
                    Case "N"
                        .Type = DorleVo.DmsTextBox.DataType.Numeric
                    Case "D"
                        .Type = DorleVo.DmsTextBox.DataType.Date_
                    Case "M"
                        .Type = DorleVo.DmsTextBox.DataType.Currency
                    Case "T"
                        .Type = DorleVo.DmsTextBox.DataType.Time
                    Case "X"
                        .Type = DorleVo.DmsTextBox.DataType.Text
                        .MultiLine = True
                        .Height = .Height * 4
                        .MultiLineSeperator = "~"
                        ' A multi-line box is four rows tall (24 becomes 96). The extra 73 plus
                        ' the next label's 30 puts the next row 103 below this top, clear of the
                        ' box.
                        _userDefinedTopPosition += 73
                End Select
                .DmsDataControl = dms
            End With
            Me.tabReportSelection.Controls.Add(_userDefinedTextBoxes(fieldNo - 1))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreateLabel(labelText As String, fieldNo As Integer)
        Try
            ReDim Preserve _userDefinedLabels(0 To fieldNo - 1)
            _userDefinedLabels(fieldNo - 1) = New DmsLabel()
            With _userDefinedLabels(fieldNo - 1)
                .Location = CalculateUserDefinedFieldLocation(16, True, fieldNo)
                .Name = "Label" & fieldNo
                .TabIndex = 1
                .Text = labelText
                .Width = 143
                .Height = 29
            End With
            Me.tabReportSelection.Controls.Add(_userDefinedLabels(fieldNo - 1))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreateCheckBox(labelText As String, fieldNo As Integer)
        Try
            ReDim Preserve _userDefinedCheckBoxes(0 To fieldNo - 1)
            _userDefinedCheckBoxes(fieldNo - 1) = New DmsCheckBox()
            With _userDefinedCheckBoxes(fieldNo - 1)
                .Amc = fieldNo
                .Vmc = 1
                .CheckAlign = DevExpress.Utils.HorzAlignment.Far
                .enabled = True
                ' A check box carries its own text and has no separate label, so it is placed as a
                ' label and moves the cursor down a row itself.
                .Location = CalculateUserDefinedFieldLocation(16, True, fieldNo)
                .Name = "DmsCheckBox" & fieldNo
                .RecordName = "reportDetails"
                .Size = New System.Drawing.Size(159, 24)
                .Svmc = 0
                .Text = labelText
                .TabIndex = fieldNo
                .DmsDataControl = dms
            End With
            Me.tabReportSelection.Controls.Add(_userDefinedCheckBoxes(fieldNo - 1))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreateLookup(labelText As String, fieldNo As Integer, lookupRecordName As String, allowAdd As Boolean)
        Try
            'Create label
            CreateLabel(labelText, fieldNo)

            'Create lookup
            ReDim Preserve _userDefinedLookups(0 To fieldNo - 1)
            _userDefinedLookups(fieldNo - 1) = New DmsLookup()
            With _userDefinedLookups(fieldNo - 1)
                .Enabled = True
                .DefaultValue = Nothing
                .Description = Nothing
                .Location = CalculateUserDefinedFieldLocation(160, False, fieldNo)
                .Name = "DmsLookup" & fieldNo
                .DmsRecordName = "reportDetails"
                .Amc = fieldNo
                .Vmc = 1
                .Size = New System.Drawing.Size(150, 24)
                .Svmc = 0
                .TabIndex = fieldNo
                .Value = Nothing
                .LookupAmc = CStr(1)
                ' Choices are read from the PROFILE.TABLES item named in the field definition.
                .LookupFileName = "PROFILE.TABLES"
                .LookupItemName = lookupRecordName
                .AllowCreate = allowAdd
            End With
            _userDefinedLookups(fieldNo - 1).DmsDataControl = dms

            Me.tabReportSelection.Controls.Add(_userDefinedLookups(fieldNo - 1))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Generic so that one routine handles each control array; Nothing slots are skipped.
    ''' </summary>
    Private Sub RemoveUserDefinedControls(Of T As System.Windows.Forms.Control)(controls() As T)
        If controls Is Nothing Then Return
        For Each ctl As T In controls
            If ctl IsNot Nothing Then
                Me.tabReportSelection.Controls.Remove(ctl)
                ctl.Dispose()
            End If
        Next
    End Sub

    Private Sub ResetUserDefinedFieldPosition()
        'The y position to place the next user drawn item
        _userDefinedTopPosition = 15
        'Keeps track of what column (x position) the user drawn item is in
        _userDefinedColumnNumber = 1
    End Sub

    ''' <summary>
    ''' Only a label after the first moves down 30, and its partner control reuses that top. If top
    ''' + 70 exceeds the tab control height minus 96, layout moves to a new column 360 px to the
    ''' right. Example: height 500 gives a limit of 404, so a top of 345 (415) wraps to top 15 in
    ''' column 2. That label is then at x 376 and its box at x 520.
    ''' </summary>
    Private Function CalculateUserDefinedFieldLocation(leftPosition As Integer, isLabel As Boolean, index As Integer) As System.Drawing.Point
        'Return a new position for the userdrawn item
        If isLabel And index > 1 Then _userDefinedTopPosition += 30

        If _userDefinedTopPosition + 70 > Me.XtraTabControl1.Height - 96 Then
            _userDefinedTopPosition = 15
            _userDefinedColumnNumber += 1
        End If
        'If we are in a column number other that 1, adjust the left position
        If _userDefinedColumnNumber > 1 Then
            leftPosition = leftPosition + ((_userDefinedColumnNumber - 1) * 360)
        End If
        'Return new location
        Return New System.Drawing.Point(leftPosition, _userDefinedTopPosition)
    End Function

    Private Sub DmsReport1_Load(sender As Object, e As EventArgs) Handles DmsReport1.Load

    End Sub

    Private Async Sub frmReporting_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The department goes into attribute 1 of a scratch record, which is passed to
        ' WIN.REPORTING.LIST to fill the report grid.
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = _Department

        Await DmsReport1.PopulateCallAsync("WIN.REPORTING.LIST", dms.record("tmp"), False)

    End Sub

    Private Async Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click

        XtraTabControl1.SelectedTabPage = tabReport
        ' Attribute 10 of the selected report's definition names the call to run, and
        ' reportDetails carries the values entered; a row must be chosen before this is clicked.
        Await reportMain.PopulateCallAsync(dms.data("Report", 10, 0, 0), dms.record("reportDetails"), False)

    End Sub
End Class
