' Builds the user-defined field editor for one vehicle at load time from a screen layout returned
' by dms.CallProg. Each layout group is placed on a tab page named by the group and is created if
' that page is missing. Each field in a group becomes a label plus a text box, a check box alone,
' or a label plus a lookup, depending on its type code. Every control is bound to the shared dms
' object and the "Vehicle" record through its Vmc. The layout cursor fields are shared by all
' creators and CalculateUserDefinedFieldLocation, so a label must be placed before its box.
Imports TalvoTia
Imports DorleVo
Imports DevExpress.XtraTab

Public Class frmVehicleUserDefined : Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Layout cursor holding the top of the current row; reset to 15 at the start of each group.
    ''' </summary>
    Private _userDefinedTopPosition As Integer
    Private _userDefinedColumnNumber As Integer
    ''' <summary>
    ''' Control arrays are indexed by vmc - 1 and grown with ReDim Preserve to length vmc when each
    ''' control is created.
    ''' </summary>
    Private _userDefinedLabels() As DmsLabel
    Private _userDefinedTextBoxes() As DmsTextBox
    Private _userDefinedCheckBoxes() As DmsCheckBox
    Private _userDefinedLookups() As DmsLookup

    Sub New(Vehicle As String)
        InitializeComponent()
        dms.CreateRecordOnly("Vehicle")
        dms.Record("Vehicle").StringVal = Vehicle
        ' The title reads attribute 100 of the record just loaded from the constructor argument.
        Me.Text = "User Defined Fields for Stock No " & dms.Data("Vehicle", 100, 0, 0)
    End Sub

    Public ReadOnly Property VehicleRecord As String
        Get
            ' Reads the record rather than the constructor argument, so it reflects any change
            ' made to the record while the form is open.
            Return dms.Record("Vehicle").StringVal
        End Get
    End Property

    Private Sub frmVehicleUserDefined_Load(sender As Object, e As EventArgs) Handles Me.Load
        populateUserDefined()
        ' Runs after the controls are built, so every bound control exists when the refresh fills
        ' them.
        dms.RefreshControls()
    End Sub

    Private Sub populateUserDefined()
        Try
            dms.CreateRecordOnly("ScreenLayout")
            ' The layout record is replaced wholesale by the program's result; attribute 1 holds
            ' one page name per group.
            dms.Record("ScreenLayout") = dms.CallProg("WIN.VEHICLE.LOAD.USER.DEFINED.FIELDS", dms.Record("ScreenLayout"))


            For g = 1 To dms.Dcount("ScreenLayout", 1, 0)
                ' Each group starts its own layout at top 15, column 1, even when it lands on a
                ' page an earlier group already used.
                ResetUserDefinedFieldPosition()
                For i = 1 To dms.Dcount("ScreenLayout", 2, g)
                    ' Attribute 3 holds the type code; any code not listed is ignored and creates
                    ' no control.
                    Select Case dms.Data("ScreenLayout", 3, g, i)
                        Case "S", "N", "D", "M", "T", "X"
                            'alphanumeric or numeric or date or memo or time or multi line text box
                            ' add label
                            ' add textbox
                            CreateTextField(dms.Data("ScreenLayout", 2, g, i),
                                            dms.Data("ScreenLayout", 3, g, i),
                                            dms.Data("ScreenLayout", 7, g, i),
                                            dms.Data("ScreenLayout", 1, g, 0), i)
                        Case "B"
                            'check box
                            ' add checkbox
                            CreateCheckBox(dms.Data("ScreenLayout", 2, g, i),
                                            dms.Data("ScreenLayout", 7, g, i),
                                            i,
                                            dms.Data("ScreenLayout", 1, g, 0))

                        Case "L"
                            ' lookup
                            ' add label
                            ' add lookup
                            CreateLookup(dms.Data("ScreenLayout", 2, g, i),
                                            dms.Data("ScreenLayout", 7, g, i),
                                            i,
                                            dms.Data("ScreenLayout", 1, g, 0),
                                            dms.Data("ScreenLayout", 5, g, i),
                                            IIf(dms.Data("ScreenLayout", 6, g, i) = "1", True, False))
                    End Select
                Next
            Next
            tabControlMain.Refresh()

        Catch ex As Exception
            ' Any exception here stops the remaining groups and fields, but controls already added
            ' stay on their pages.
            WriteDiagnostics($"FrmViewVehicleStatus.vb_PopulateUserDefinedFields - Error: {ex.Message}", Nothing)
        End Try

    End Sub

    Private Sub ResetUserDefinedFieldPosition()
        _userDefinedTopPosition = 15
        _userDefinedColumnNumber = 1
    End Sub
    'create text field label / lookuptextbox
    Private Sub CreateTextField(labelText As String, dataType As String, vmc As Integer, pageName As String, fieldNo As Integer, Optional amc As Integer = 124)
        Dim tabPage As XtraTabPage

        Try

            tabPage = GetTab(pageName)
            ' The label must come first, because only label placement advances the row; the text
            ' box then takes the same top.
            CreateLabel(labelText, vmc, fieldNo, tabPage)
            CreateTextBox(dataType, vmc, amc, fieldNo, tabPage)
        Catch ex As Exception
            WriteDiagnostics($"FrmViewVehicleStatus.vb_CreateTextField - Error: {ex.Message}", Nothing)
        End Try
    End Sub
    'create text box
    Private Sub CreateTextBox(dataType As String, vmc As Integer, amc As Integer, fieldNo As Integer, tabPage As DevExpress.XtraTab.XtraTabPage)
        Try
            ' The amc argument is overwritten here, so every text box gets 124 whatever the caller
            ' passed.
            amc = 124
            ReDim Preserve _userDefinedTextBoxes(vmc - 1)
            ' A vmc below 1 makes this index invalid, so the error is logged and the field is
            ' skipped.
            _userDefinedTextBoxes(vmc - 1) = New DorleVo.DmsTextBox
            With _userDefinedTextBoxes(vmc - 1)
                .Amc = amc
                .Vmc = vmc
                ' The location is taken before the type switch, so the extra offset for type X
                ' only moves the fields after it.
                .Location = CalculateUserDefinedFieldLocation(160, False, fieldNo)
                .MultiLine = False
                .Name = "DmsTextBox" & vmc
                .Password = False
                .RecordName = "Vehicle"
                .Size = New System.Drawing.Size(150, 24)
                .Svmc = 0
                .TabIndex = fieldNo
                Select Case dataType
                    Case "S"
                        .Type = DmsTextBox.DataType.SmallAlpha
                    Case "N"
                        .Type = DmsTextBox.DataType.Number
                    Case "D"
                        .Type = DmsTextBox.DataType.Date
                    Case "M"
                        .Type = DmsTextBox.DataType.MaskedNumber
                    Case "T"
                        .Type = DmsTextBox.DataType.Time
                    Case "X"
                        .Type = DmsTextBox.DataType.SmallAlpha
                        .MultiLine = True
                        ' The box becomes 96 high (24 * 4), and the 73 added to the cursor plus
                        ' the next label's 30 moves the next row down 103.
                        .Height = .Height * 4
                        .MultiLineSeperator = "~"
                        _userDefinedTopPosition += 73
                End Select
                .DmsDataControl = dms
            End With
            tabPage.Controls.Add(_userDefinedTextBoxes(vmc - 1))

        Catch ex As Exception
            WriteDiagnostics($"FrmViewVehicleStatus.vb_CreateTextBox - Error: {ex.Message}", Nothing)
        End Try
    End Sub
    'create label
    Private Sub CreateLabel(labelText As String, vmc As Integer, fieldNo As Integer, tabPage As XtraTabPage)
        Dim columnNumber As Integer

        Try
            ReDim Preserve _userDefinedLabels(vmc - 1)
            ' This parse throws when the page tag is not "U" followed by digits, which skips the
            ' label.
            columnNumber = CInt(tabPage.Tag.ToString.Remove(0, 1))
            _userDefinedLabels(vmc - 1) = New DorleVo.DmsLabel
            With _userDefinedLabels(vmc - 1)

                .Location = CalculateUserDefinedFieldLocation(16, True, fieldNo)
                .Name = "Label" & vmc
                .TabIndex = 1
                .Text = labelText
                .Width = 143
                .Height = 29
            End With

            tabPage.Controls.Add(_userDefinedLabels(vmc - 1))

        Catch ex As Exception
            WriteDiagnostics($"FrmViewVehicleStatus.vb_CreateLabel - Error: {ex.Message}", Nothing)
        End Try
    End Sub
    'create check box
    Private Sub CreateCheckBox(labelText As String, vmc As Integer, fieldNo As Integer, pageName As String, Optional amc As Integer = 124)
        Dim tabpage As Control
        Dim columnNumber As Integer
        Try
            tabpage = GetTab(pageName)

            ' As in CreateLabel, a tag that cannot be parsed skips the whole check box.
            columnNumber = CInt(tabpage.Tag.ToString.Remove(0, 1))

            ReDim Preserve _userDefinedCheckBoxes(vmc - 1)
            _userDefinedCheckBoxes(vmc - 1) = New DmsCheckBox
            With _userDefinedCheckBoxes(vmc - 1)

                .Amc = amc
                .Vmc = vmc
                ' The check box carries its own caption, so it is positioned as a label at left 16
                ' and advances the row by itself.
                .CheckAlign = DevExpress.Utils.HorzAlignment.Far
                .enabled = True
                .Location = CalculateUserDefinedFieldLocation(16, True, fieldNo)
                .Name = "DmsCheckBox" & vmc
                .RecordName = "Vehicle"
                .Size = New System.Drawing.Size(159, 24)
                .Svmc = 0
                .Text = labelText
                .TabIndex = fieldNo
                .DmsDataControl = dms
            End With


            tabpage.Controls.Add(_userDefinedCheckBoxes(vmc - 1))

        Catch ex As Exception
            WriteDiagnostics($"FrmViewVehicleStatus.vb_CreateCheckBox - Error: {ex.Message}", Nothing)
        End Try
    End Sub
    'create lookup text box
    Private Sub CreateLookup(labelText As String, vmc As Integer, fieldNo As Integer, pageName As String, lookupRecordName As String, allowAdd As Boolean, Optional amc As Integer = 124)
        Dim tabpage As DevExpress.XtraTab.XtraTabPage

        Try

            tabpage = GetTab(pageName)
            CreateLabel(labelText, vmc, fieldNo, tabpage)

            ReDim Preserve _userDefinedLookups(vmc - 1)
            _userDefinedLookups(vmc - 1) = New DorleVo.DmsLookup
            With _userDefinedLookups(vmc - 1)
                .Enabled = True
                .DefaultValue = Nothing
                .Description = Nothing
                .Location = CalculateUserDefinedFieldLocation(160, False, fieldNo)
                .Name = "DmsLookup" & vmc
                .DmsRecordName = "Vehicle"
                .Amc = amc
                .Vmc = vmc
                .Size = New System.Drawing.Size(150, 24)
                .Svmc = 0
                .TabIndex = fieldNo
                .Value = Nothing
                ' Lookup values come from the PROFILE.TABLES file, keyed by the item name from
                ' layout attribute 5.
                .LookupAmc = 1
                .LookupFileName = "PROFILE.TABLES"
                .LookupItemName = lookupRecordName
                .AllowCreate = allowAdd
            End With
            _userDefinedLookups(vmc - 1).DmsDataControl = dms
            tabpage.Controls.Add(_userDefinedLookups(vmc - 1))

        Catch ex As Exception
            WriteDiagnostics($"FrmViewVehicleStatus.vb_CreateLookup - Error: {ex.Message}", Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Labels and check boxes move down 30 pixels for every field after the first, and text boxes
    ''' and lookups reuse the label's row. A field wraps to a new column at top 15 once top + 70
    ''' exceeds the tab control height minus 96. With the designer height of 643, that means a top
    ''' above 477. Columns after the first shift right by (column - 1) * 360, so column 2 places a label
    ''' at 16 + 360 = 376 and its box at 520.
    ''' </summary>
    Private Function CalculateUserDefinedFieldLocation(leftPosition As Integer, isLabel As Boolean, index As Integer) As Point
        If isLabel And index > 1 Then _userDefinedTopPosition += 30

        ' Because the label call already wrapped if needed, the paired box call sees the same top
        ' and stays in the label's column.
        If _userDefinedTopPosition + 70 > tabControlMain.Height - 96 Then
            _userDefinedTopPosition = 15
            _userDefinedColumnNumber += 1
        End If

        If _userDefinedColumnNumber > 1 Then
            leftPosition += ((_userDefinedColumnNumber - 1) * 360)
        End If

        Return New Point(leftPosition, _userDefinedTopPosition)
    End Function
    'retrieve/create tab page
    Private Function GetTab(group As String) As DevExpress.XtraTab.XtraTabPage
        Dim ts As String

        ' An empty group name maps to a page titled "Default", so ungrouped fields share one page.
        If group = "" Then group = "Default"

        Try
            If tabControlMain.TabPages IsNot Nothing Then
                For Each tabpage As XtraTabPage In tabControlMain.TabPages
                    If tabpage.Text = group Then
                        Try
                            ' Each reuse of a page bumps the number in its tag; + binds tighter
                            ' than &, so "U2" becomes "U3". Tag errors are ignored and the page is
                            ' still returned.
                            tabpage.Tag = "U" & CInt(tabpage.Tag.ToString.Remove(0, 1)) + 1
                        Catch ex As Exception
                        End Try
                        Return tabpage
                    End If
                Next
            End If
        Catch ex As Exception
        End Try

        ' A new page is tagged with the page count before it is added, so with two existing pages
        ' it gets "U2".
        ts = If(IsNothing(tabControlMain.TabPages), "U0", "U" & tabControlMain.TabPages.Count)
        Dim tp As New DevExpress.XtraTab.XtraTabPage
        tp.AutoScroll = True
        tp.Text = group
        tp.Tag = ts
        ' The page is anchored on all four sides so it resizes with the tab control.
        tp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
          Or System.Windows.Forms.AnchorStyles.Left) _
          Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        tp.Visible = True
        AddTab(tp)

        Return tp

    End Function
    Private Sub AddTab(ByRef c As XtraTabPage)
        tabControlMain.TabPages.Add(c)
    End Sub

End Class
