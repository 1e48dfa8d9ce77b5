' Builds the vehicle's extra ID fields at run time from a screen layout definition instead of from
' the designer. PopulateExtraIds reads each layout row and, by its type code, calls
' CreateTextField, CreateBoolean or CreateLookup. Each of these puts its controls on a tab page
' that GetTab finds or creates by group name, and places them with Calclocation. Calclocation
' keeps its running position in static variables between calls, so placement depends on the order
' of the calls: a row with line number 1 resets the layout, and later lines stack below it.
Imports DevExpress.XtraEditors
Imports DMS
Imports DorleVo
Imports DevExpress.XtraTab.ViewInfo
Imports DmsObjects
Imports DmsManufacturerInterfaces
Imports DevExpress.XtraLayout.Utils
Imports System
Imports DorleVo.DmsTextBox
Imports TalvoTia
Imports DmsObjects.clsCommonFunctions
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Web.Services.Protocols

Partial Public Class frmCustomerVehicle
    Inherits TalvoTia.frmDmsBase

    ' Text Label Controls

    ' Dev express Textbox controls

    ' Dev Express CheckBox controls

    ' Dev Express ComboBox controls

    Private Sub PopulateExtraIds()

        Dim _ThisVmc As Integer
        Dim _NewVmc As Integer
        Dim _RowCount As Integer
        Dim _ThisDataType As String
        Dim _ThisPromptCaption As String
        Dim _ThisGroup As String
        Dim _VARPROM As Long


        ' Loads the layout record for the vehicle ID screen. The count of attribute 4 values sets
        ' how many rows are processed, so an empty layout builds nothing and only selects the
        ' first tab.
        dms.createrecord("ScreenLayout", "PARAMETERS", "WIN.VEHICLE.ID.NUMBERS") ' Read Action
        _RowCount = dms.Dcount("ScreenLayout", 4)

        If _RowCount <> 0 Then
            ' Data events are off and layout is suspended while controls are added in bulk. Both
            ' are restored after the loop, before the refreshes.
            dms.NoEvents = True
            SuspendLayout()
            For _CurRow = 1 To _RowCount
                _ThisVmc = CInt(dms.datanumeric("ScreenLayout", 4, _CurRow))
                If _ThisVmc = 0 Then
                    ' Something is wrong with the AMC = VMC setup so assume they are the same
                    _ThisVmc = _CurRow
                End If
                _NewVmc = _ThisVmc

                _VARPROM = dms.datanumeric("ScreenLayout", 6, _CurRow)
                ' Rows with a nonzero attribute 6 get no control at all.
                If _VARPROM <> 0 Then Continue For

                _ThisPromptCaption = dms.data("ScreenLayout", 1, _CurRow)
                _ThisDataType = dms.data("ScreenLayout", 2, _CurRow)
                _ThisGroup = dms.data("ScreenLayout", 5, _CurRow)


                ' The type code picks the editor, and unknown codes fall back to plain text. The
                ' row plus one is passed as the control slot, so row 1 fills index 0 of the
                ' control arrays.
                Select Case _ThisDataType
                    Case "S"
                        CreateTextField(_ThisPromptCaption, "Text", _CurRow + 1, _NewVmc, _ThisGroup)
                    Case "N"
                        CreateTextField(_ThisPromptCaption, "Numeric", _CurRow + 1, _NewVmc, _ThisGroup)
                    Case "D"
                        CreateTextField(_ThisPromptCaption, "Date", _CurRow + 1, _NewVmc, _ThisGroup)
                    Case "M"
                        CreateTextField(_ThisPromptCaption, "Currency", _CurRow + 1, _NewVmc, _ThisGroup)
                    Case "T"
                        CreateTextField(_ThisPromptCaption, "Time", _CurRow + 1, _NewVmc, _ThisGroup)
                    Case "B"
                        CreateBoolean(_ThisPromptCaption, _CurRow + 1, _NewVmc, _ThisGroup)
                    Case "L"
                        CreateLookup(_ThisPromptCaption, _CurRow + 1, _NewVmc, _ThisGroup, dms.data("ScreenLayout", 3, _CurRow))
                    Case "X"
                        CreateTextField(_ThisPromptCaption, "Memo", _CurRow + 1, _NewVmc, _ThisGroup)
                    Case Else
                        CreateTextField(_ThisPromptCaption, "Text", _CurRow + 1, _NewVmc, _ThisGroup)
                End Select

            Next

            ResumeLayout()
            dms.NoEvents = False
            Refresh()
            dms.RefreshControls()
        End If
        TabControl1.SelectedTabPage = TabControl1.TabPages(0)

    End Sub

    ''' <summary>
    ''' Amc is the layout row plus one and selects the array slot and Vmc. Fieldno is the screen
    ''' line given to Calclocation.
    ''' </summary>
    Private Sub CreateTextField(ByVal LabelText As String, ByVal DataType As String, ByVal Amc As Integer,
                                ByVal Fieldno As Integer, ByVal Group As String)
        ' dim this variable as tabpage
        Dim tbTab As DevExpress.XtraTab.XtraTabPage = GetTab(Group)


        ' Extends the label array, keeping the controls already made, so that slot Amc-1 exists.
        ReDim Preserve _labels(Amc - 1)

        Dim Count As Integer = tbTab.Tag

        _labels(Amc - 1) = New DmsLabel
        With _labels(Amc - 1)
            ' The label sits at x 16 and the editor at x 160. The editor's Calclocation call
            ' repeats the same line number, which does not advance the row, so both controls share
            ' a Y.
            .Location = Calclocation(16, Fieldno)
            .Name = "VehicleUserLabel" & Amc
            .TabIndex = 1
            .Text = LabelText
            .Height = 29
            .Width = 143
        End With
        tbTab.Controls.Add(_labels(Amc - 1))

        ' Put in a default group name of Default
        ' if the group was not specified in the screen layout
        If Group = "" Then Group = "Default"


        ReDim Preserve _textBox(Amc - 1)

        _textBox(Amc - 1) = New DmsTextBox
        With _textBox(Amc - 1)
            .DmsDataControl = dms
            .Vmc = Amc
            ' Every generated editor uses Amc 7 of the Vehicle record and differs only by Vmc.
            .Amc = 7
            .Location = Calclocation(160, Fieldno)
            .MultiLine = False
            .Name = "QualaVelUserTextBox" & Amc
            .Password = False
            .RecordName = "Vehicle"
            .Size = New System.Drawing.Size(150, 24)
            .Svmc = 0
            .TabIndex = Amc
            Select Case DataType
                Case "Text"
                    .Type = DmsTextBox.DataType.Text
                Case "Numeric"
                    .Type = DmsTextBox.DataType.Number
                Case "Date"
                    .Type = DmsTextBox.DataType.Date
                Case "Currency"
                    .Type = DmsTextBox.DataType.Currency

                Case "Time"
                    .Type = DmsTextBox.DataType.Time
                Case "Memo"
                    .Type = DmsTextBox.DataType.Text
                    .MultiLine = True
                    ' Each forced call moves the running row down 30, which reserves 90 extra
                    ' pixels. With height 24*4=96, the next field starts 120 below the memo's top
                    ' instead of 30.
                    Calclocation(160, Fieldno, True)
                    Calclocation(160, Fieldno, True)
                    Calclocation(160, Fieldno, True)
                    .Height *= 4
                    ' Multi-line text is held with ~ between lines.
                    .MultiLineSeperator = "~"

            End Select

            .manualRefresh()
        End With

        tbTab.Controls.Add(_textBox(Amc - 1))


    End Sub

    ''' <summary>
    ''' Adds no separate label; the caption is the check box's own text, placed at x 16.
    ''' </summary>
    Private Sub CreateBoolean(ByVal LabelText As String, ByVal Amc As Integer, ByVal FieldNo As Integer, ByVal Group As String)
        Dim tbTab As Control = GetTab(Group)
        Dim Count As Integer = tbTab.Tag


        ReDim Preserve _checkBox(Amc - 1)

        _checkBox(Amc - 1) = New DmsCheckBox
        With _checkBox(Amc - 1)
            .Amc = 7
            .Vmc = Amc
            .CheckAlign = DevExpress.Utils.HorzAlignment.Far
            .enabled = True
            .Location = Calclocation(16, FieldNo)
            .Name = "QualaVelUserCheckBox" & Amc
            .RecordName = "Vehicle"
            .Size = New System.Drawing.Size(159, 24)
            .Svmc = 0
            .TabIndex = 1
            .Text = LabelText
            .DmsDataControl = dms
        End With
        tbTab.Controls.Add(_checkBox(Amc - 1))

    End Sub

    ''' <summary>
    ''' Adds a label plus a lookup into PROFILE.TABLES, using the item name taken from attribute 3
    ''' of the layout row. AllowCreate is off.
    ''' </summary>
    Private Sub CreateLookup(ByVal LabelText As String, ByVal Amc As Integer, ByVal FieldNo As Integer, ByVal Group As String,
                                ByVal LookupName As String)
        Dim tbTab As Control = GetTab(Group)
        Dim Count As Integer = tbTab.Tag

        ReDim Preserve _lookup(Amc - 1)
        ReDim Preserve _labels(Amc - 1)

        ' create the prompt
        _labels(Amc - 1) = New DmsLabel
        With _labels(Amc - 1)
            .Location = Calclocation(16, FieldNo)
            .Name = "Label" & Amc
            .TabIndex = 1
            .Width = 143
            .Text = LabelText
            .Height = 29
        End With
        tbTab.Controls.Add(_labels(Amc - 1))

        _lookup(Amc - 1) = New DmsLookup
        With _lookup(Amc - 1)
            .Enabled = True
            .DefaultValue = Nothing
            .Description = Nothing
            .Location = Calclocation(160, FieldNo)
            .Name = "QualaVelUserLookup" & Amc
            .DmsRecordName = "Vehicle"
            .Amc = 7
            .Vmc = Amc
            .Size = New System.Drawing.Size(150, 24)
            .Svmc = 0
            .TabIndex = 1
            .Value = Nothing
            .LookupAmc = 1
            .LookupFileName = "PROFILE.TABLES"
            .LookupItemName = LookupName
            .AllowCreate = False
        End With

        _lookup(Amc - 1).DmsDataControl = dms
        tbTab.Controls.Add(_lookup(Amc - 1))
        ' Index 0 puts the lookup at the front of the tab's z-order.
        tbTab.Controls.SetChildIndex(_lookup(Amc - 1), 0)


    End Sub

    ''' <summary>
    ''' Returns the next control position. The statics persist between calls and are shared by all
    ''' tabs. LeftHandColumn is used as the Y coordinate.
    ''' </summary>
    Private Function Calclocation(ByVal left As Integer, ByVal lineno As Integer, Optional ByVal ForceAddRow As Boolean = False) As Point
        Static LeftHandColumn As Integer
        Static LimitReached As Boolean = False
        Static ColumnCount As Integer = 0
        Static PreviousLineNo As Integer = 0
        Dim ThisPoint As Point

        If lineno = 1 And ForceAddRow = False Then  ' If we have lines of data like names ie Title First Middle Last etc
            LeftHandColumn = 30
            LimitReached = False
            ColumnCount = 0
        Else ' Normal processing
            ' Y moves down 30 only for a new line or a forced row. A forced row on the same line
            ' skips the wrap check below.
            If lineno <> PreviousLineNo Or ForceAddRow = True Then LeftHandColumn += 30
        End If


        ' Wraps into a new column when the row would pass the tab control's height. With a height
        ' of 300, line y 240 gives 310, so it resets to y 30 in column 1.
        If (LeftHandColumn + 70) > TabControl1.Height And lineno <> PreviousLineNo Then
            LeftHandColumn = 30
            LimitReached = True
            ColumnCount += 1
        End If

        PreviousLineNo = lineno
        ' After a wrap, every point shifts right 320 per column until the next line-1 reset. For
        ' example, a label at x 16 moves to x 336 in column 1.
        If LimitReached Then left += 320 * ColumnCount
        ThisPoint = New Point(left, LeftHandColumn)

        Return ThisPoint
    End Function

    ''' <summary>
    ''' A blank group maps to "User Defined". An existing page with matching text is reused;
    ''' otherwise a new page is appended.
    ''' </summary>
    Private Function GetTab(ByVal Group As String) As DevExpress.XtraTab.XtraTabPage
        Dim _lTab As DevExpress.XtraTab.XtraTabPage

        If Group = "" Then Group = "User Defined"

        For Each p As DevExpress.XtraTab.XtraTabPage In TabControl1.TabPages
            If p.Text = Group Then
                ' Tag counts how many times an existing page is handed out.
                p.Tag = CInt(p.Tag) + 1
                Return p
            End If
        Next


        _lTab = New DevExpress.XtraTab.XtraTabPage
        _lTab.Text = Group
        _lTab.AutoScroll = True
        ' A new page's Tag starts at the number of pages before it is added, and the back colour
        ' is copied from tabFinanceNotes.
        _lTab.Tag = TabControl1.TabPages.Count
        _lTab.BackColor = tabFinanceNotes.BackColor
        TabControl1.TabPages.Add(_lTab)

        Return _lTab

    End Function

End Class
