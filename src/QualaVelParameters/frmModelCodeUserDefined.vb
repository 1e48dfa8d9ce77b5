' Builds an editing form at run time from a screen layout record that dms reads, and binds each
' generated control to the caller's "Model" record. PopulateUserDefined walks the layout rows and
' sends each row to CreateTextField, CreateBoolean or CreateLookup according to its type code.
' Each of those asks GetTab for the page named by the row's group, creating the page on first use,
' and asks Calclocation for a position. Calclocation keeps static state between calls, so rows
' must be placed in order. The edited record goes back to the caller through the Model property.
Imports PrideRel
Imports DevExpress.XtraTab
Imports DorleVo
Imports System.Drawing
Imports System.Windows.Forms
Imports System.ComponentModel

Public Class frmModelCodeUserDefined

    ''' <summary>
    ''' Control arrays are indexed by layout row minus one and grown with ReDim Preserve as rows
    ''' arrive, so slots belonging to rows of another kind stay Nothing.
    ''' </summary>
    Dim Labels() As DmsLabel : Dim TextBox() As DmsTextBox
    Dim CheckBox() As DmsCheckBox : Dim Lookup() As DmsLookup

    ''' <summary>
    ''' The caller's array is stored as the "Model" record before Load runs, so every control later
    ''' created with RecordName "Model" binds to it.
    ''' </summary>
    Public Sub New(ByVal Model As DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Model")
        dms.Record("Model") = Model
    End Sub

    Private Sub frmModelCodeUserDefined_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PopulateUserDefined()
    End Sub

    ''' <summary>
    ''' Returns whatever dms now holds under "Model", so it includes edits made through the bound
    ''' controls.
    ''' </summary>
    Public ReadOnly Property Model() As DynamicArray
        Get
            Return dms.Record("Model")
        End Get
    End Property

    ''' <summary>
    ''' The row count comes from attribute 4 of the layout. For each row, attribute 4 gives the
    ''' field number used for placement and tab order, and a nonzero attribute 7 skips the row.
    ''' Attribute 2 is the type code, 1 the caption, 5 the group, 3 the lookup item and 6 the
    ''' allow-add flag. A type code not listed creates nothing.
    ''' </summary>
    Private Sub PopulateUserDefined()
        Try
            dms.createrecord("ScreenLayout", "PARAMETERS", "WIN.VEHICLE.USER.DEFINED", clsDmsData.ReadAction.[Get])
            Dim TotalLines As Integer = dms.DCount("ScreenLayout", 4, 0)
            ' Events and layout passes stay off while controls are added and are switched back on
            ' only after the loop.
            dms.NoEvents = True
            SuspendLayout()
            For x = 1 To TotalLines
                Dim fieldno As Integer = dms.DataNumeric("ScreenLayout", 4, x, 0)
                If dms.DataNumeric("ScreenLayout", 7, x, 0) = 0 Then '39515
                    Select Case dms.Data("ScreenLayout", 2, x, 0)
                        Case "S"
                            CreateTextField(dms.Data("ScreenLayout", 1, x, 0), "Text", x, fieldno, dms.Data("ScreenLayout", 5, x, 0))
                        Case "N"
                            CreateTextField(dms.Data("ScreenLayout", 1, x, 0), "Numeric", x, fieldno, dms.Data("ScreenLayout", 5, x, 0))
                        Case "D"
                            CreateTextField(dms.Data("ScreenLayout", 1, x, 0), "Date", x, fieldno, dms.Data("ScreenLayout", 5, x, 0))
                        Case "M"
                            CreateTextField(dms.Data("ScreenLayout", 1, x, 0), "Currency", x, fieldno, dms.Data("ScreenLayout", 5, x, 0))
                        Case "T"
                            CreateTextField(dms.Data("ScreenLayout", 1, x, 0), "Time", x, fieldno, dms.Data("ScreenLayout", 5, x, 0))
                        Case "B"
                            CreateBoolean(dms.Data("ScreenLayout", 1, x, 0), x, fieldno, dms.Data("ScreenLayout", 5, x, 0))
                        Case "L"
                            CreateLookup(dms.Data("ScreenLayout", 1, x, 0), x, fieldno, dms.Data("ScreenLayout", 5, x, 0), dms.Data("ScreenLayout", 3, x, 0), dms.DataNumeric("ScreenLayout", 6, x, 0))
                        Case "X"
                            CreateTextField(dms.Data("ScreenLayout", 1, x, 0), "Memo", x, fieldno, dms.Data("ScreenLayout", 5, x, 0))
                    End Select
                End If
            Next
            ResumeLayout()
            dms.NoEvents = False
            Refresh()
            ' Controls are refreshed only after NoEvents is cleared. Each page is then selected in
            ' turn so every page is shown once before the first page is selected again.
            dms.RefreshControls()
            For Each tab As XtraTabPage In TabControl2.TabPages
                TabControl2.SelectedTabPage = tab : tab.Refresh()
            Next
            TabControl2.SelectedTabPage = TabControl2.TabPages(0)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmModelCodeUserDefined.PopulateUserDefined" & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Amc is the layout row number and serves as both the array slot and the Vmc, the value
    ''' position inside attribute AttNo (124 by default). The label at x 16 and the box at x 160
    ''' pass the same Fieldno, so the second Calclocation call returns the same top as the first.
    ''' </summary>
    Private Sub CreateTextField(ByVal LabelText As String, ByVal DataType As String, ByVal Amc As Integer, ByVal Fieldno As Integer, ByVal Group As String, Optional ByVal AttNo As Integer = 124)
        Try
            Dim tab As XtraTabPage = GetTab(Group)
            ReDim Preserve Labels(Amc - 1)
            ' The page tag must be a single letter followed by a number; any other tag throws
            ' here, and the Catch skips this field entirely.
            Dim lastnumber As Integer = tab.Tag.ToString.Remove(0, 1)
            Labels(Amc - 1) = New DmsLabel
            With Labels(Amc - 1)
                .Location = Calclocation(16, Fieldno)
                .Name = "Label" & Amc
                .TabIndex = 1
                .Text = LabelText
                .Width = 143
                .Height = 29
            End With
            tab.Controls.Add(Labels(Amc - 1))
            If Group = "" Then Group = "Default"
            ReDim Preserve TextBox(Amc - 1)
            TextBox(Amc - 1) = New DmsTextBox
            'Allow Maintenance Code
            With TextBox(Amc - 1)
                .Amc = AttNo
                .Vmc = Amc
                .Location = Calclocation(160, Fieldno)
                .MultiLine = False
                .Name = "DmsTextBox" & Amc
                .Password = False
                .RecordName = "Model"
                .Size = New System.Drawing.Size(150, 24)
                .Svmc = 0
                .TabIndex = Fieldno
                Select Case DataType
                    Case "Text"
                        .Type = DmsTextBox.DataType.Text
                    Case "Numeric"
                        .Type = DmsTextBox.DataType.Numeric
                    Case "Date"
                        .Type = DmsTextBox.DataType.Date
                        .Width = 90
                    Case "Currency"
                        .Type = DmsTextBox.DataType.Amount
                    Case "Time"
                        .Type = DmsTextBox.DataType.Time
                    Case "Memo"
                        .Type = DmsTextBox.DataType.Text
                        .MultiLine = True
                        ' Three forced line advances reserve room below a memo box. The box is 96
                        ' px tall (24 × 4) and its top is T. The forced advances move lasttop to T
                        ' + 90, and the next field's new line adds 30 more, putting that field at
                        ' T + 120, clear of the box.
                        Calclocation(160, Fieldno, True)
                        Calclocation(160, Fieldno, True)
                        Calclocation(160, Fieldno, True)
                        .Height = .Height * 4
                        .MultiLineSeperator = "~"
                End Select
                .DmsDataControl = dms
            End With
            tab.Controls.Add(TextBox(Amc - 1))
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmModelCodeUserDefined.CreateTextField" & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' The check box carries its own caption at the label column x 16, so no separate DmsLabel is
    ''' created for it.
    ''' </summary>
    Private Sub CreateBoolean(ByVal LabelText As String, ByVal Amc As Integer, ByVal FieldNo As Integer, ByVal Group As String, Optional ByVal AttNo As Integer = 124)
        Try
            Dim tab As Control = GetTab(Group)
            Dim lastnumber As Integer = tab.Tag.ToString.Remove(0, 1)
            ReDim Preserve CheckBox(Amc - 1)
            CheckBox(Amc - 1) = New DmsCheckBox
            'Allow Maintenance Code
            With CheckBox(Amc - 1)
                .Amc = AttNo
                .Vmc = Amc
                .CheckAlign = DevExpress.Utils.HorzAlignment.Far
                .enabled = True
                .Location = Calclocation(16, FieldNo)
                .Name = "DmsCheckBox" & Amc
                .RecordName = "Model"
                .Size = New System.Drawing.Size(159, 24)
                .Svmc = 0
                .Text = LabelText
                .TabIndex = FieldNo
                .DmsDataControl = dms
            End With
            tab.Controls.Add(CheckBox(Amc - 1))
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmModelCodeUserDefined.CreateBoolean" & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Values are offered from the PROFILE.TABLES item named by LookupName. Only an AllowAdd of
    ''' exactly "1" enables creating new entries.
    ''' </summary>
    Private Sub CreateLookup(ByVal LabelText As String, ByVal Amc As Integer, ByVal FieldNo As Integer, ByVal Group As String, ByVal LookupName As String, ByVal AllowAdd As String, Optional ByVal AttNo As Integer = 124)
        Try
            Dim tab As Control = GetTab(Group)
            Dim lastnumber As Integer = tab.Tag.ToString.Remove(0, 1)
            ReDim Preserve Lookup(Amc - 1)
            ReDim Preserve Labels(Amc - 1)
            Labels(Amc - 1) = New DmsLabel
            With Labels(Amc - 1)
                .Location = Calclocation(16, FieldNo)
                .Name = "Label" & Amc
                .TabIndex = 1
                .Text = LabelText
                .Width = 143
                .Height = 29
            End With
            tab.Controls.Add(Labels(Amc - 1))
            Lookup(Amc - 1) = New DmsLookup
            With Lookup(Amc - 1)
                .Enabled = True
                .DefaultValue = Nothing
                .Description = Nothing
                .Location = Calclocation(160, FieldNo)
                .Name = "DmsLookup" & Amc
                .DmsRecordName = "Model"
                .Amc = AttNo
                .Vmc = Amc
                .Size = New System.Drawing.Size(150, 24)
                .Svmc = 0
                .TabIndex = FieldNo
                .Value = Nothing
                .LookupAmc = 1
                .LookupFileName = "PROFILE.TABLES"
                .LookupItemName = LookupName
                If AllowAdd = "1" Then .AllowCreate = True Else .AllowCreate = False
            End With
            Lookup(Amc - 1).DmsDataControl = dms
            tab.Controls.Add(Lookup(Amc - 1))
            ' Moves the lookup to the front of the page's z-order, ahead of its label and any
            ' earlier controls.
            tab.Controls.SetChildIndex(Lookup(Amc - 1), 0)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmModelCodeUserDefined.CreateLookup" & " - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Pages are matched by their text, and an empty group maps to "Default". When a page already
    ''' exists, the number in its "U&lt;n&gt;" tag is incremented; a tag that is not numeric is left
    ''' as it is by the empty Catch.
    ''' </summary>
    Private Function GetTab(ByVal Group As String) As XtraTabPage
        'Goes through each Group of Items
        Try
            If Group = "" Then Group = "Default"
            For Each tab As XtraTabPage In TabControl2.TabPages
                If tab.Text = Group Then
                    Try : tab.Tag = "U" & (CInt(tab.Tag.ToString.Remove(0, 1)) + 1) : Catch : End Try
                    Return tab
                End If
            Next
            'If the Group has no anchor (a.k.a. does not exist) then create one
            Dim new_tab As New XtraTabPage
            new_tab.AutoScroll = True
            new_tab.Text = Group
            ' The tag takes the page count before the add, so with one existing page the new page
            ' is tagged "U1".
            new_tab.Tag = "U" & TabControl2.TabPages.Count
            ' Copies the back colour of the first page, so TabControl2 must already hold at least
            ' one page.
            new_tab.BackColor = TabControl2.TabPages(0).BackColor
            new_tab.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Bottom Or AnchorStyles.Right
            TabControl2.TabPages.Add(new_tab)
            Return new_tab
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmModelCodeUserDefined.GetTab" & " - Error: " & ex.Message, Nothing)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The static values persist across every call on the form, including calls for different
    ''' pages. A call with lineno 1 that is not forced resets the position to top 30 in the first
    ''' column. A new line number, or a forced advance, moves the top down 30.
    ''' </summary>
    Private Function Calclocation(ByVal left As Integer, ByVal lineno As Integer, Optional ByVal ForceAddLine As Boolean = False) As Point
        Try
            Static ColumnTwo As Boolean = False
            Static lasttop As Integer
            Static oldline As Integer = 0
            If lineno = 1 And ForceAddLine = False Then
                lasttop = 30 : ColumnTwo = False
            Else
                If lineno <> oldline Or ForceAddLine = True Then lasttop = lasttop + 30
            End If
            ' The layout wraps to a second column only on the first call of a new line. That
            ' happens when the next row would fall within 70 px of the control's bottom and a 320
            ' px shift still fits. Example: with height 400, width 800 and lasttop 340, 340 + 70
            ' exceeds 400 and 16 + 640 is below 800. The top resets to 30, and from then on x
            ' shifts by 320, so the label lands at 336.
            If (lasttop + 70 > TabControl2.Height) And (lineno <> oldline) And (left + 640 < TabControl2.Width) Then lasttop = 30 : ColumnTwo = True
            oldline = lineno
            If ColumnTwo = True Then left = left + 320
            Return New Point(left, lasttop)
        Catch ex As Exception
            WriteDiagnostics("QualaVelParameters.frmModelCodeUserDefined.Calclocation" & " - Error: " & ex.Message, Nothing)
            Return Nothing
        End Try
    End Function

    Private Sub TabControl2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl2.SelectedPageChanged
    End Sub

End Class
