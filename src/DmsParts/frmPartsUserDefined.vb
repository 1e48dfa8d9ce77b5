' Builds the parts user-defined fields screen at run time from a parameter record, and exposes the
' entered values as one string. PopulateData reads the layout record and, for each value of its
' attribute 4, picks a builder by the type code in attribute 2. Each builder asks GetTab for the
' page named by the group in attribute 5, creating that page if needed. It then adds controls
' bound to attribute 86 of the UserDefined record, at a value position equal to the field's place
' in the list. UserDefinedData reads or replaces that attribute, and its setter refreshes the
' bound controls, so all fields share one record.
Imports DorleVo.DmsLibrary
Public Class frmPartsUserDefined

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private _CustomerId As String

    ''' <summary>
    ''' Each array has one slot per field position, so index x-1 holds field x's control, and slots
    ''' for fields of another kind stay Nothing. Labels is shared by text fields and lookups.
    ''' </summary>
    Private Labels() As DorleVo.DmsLabel
    Private TextBox() As DorleVo.DmsTextBox
    Private CheckBox() As DorleVo.DmsCheckBox
    Private Lookup() As DorleVo.DmsLookup

    Private Sub frmPartsUserDefined_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' purpose : OnLoad Event - populate the tabs and controls
        ' entry   : no parameters
        ' exit    : no parameters
        ' date    : 26 Feb 2008
        PopulateData()
    End Sub

    Private Sub PopulateData()
        Dim XTab As DevExpress.XtraTab.XtraTabPage
        Try
            ' purpose : Populates the form components by checking the system parameters
            '           creating the required custom fields on the screen
            ' entry   : instance of public dms object
            ' exit    : no parameters
            ' date    : 26 Feb 2008

            dms.CreateRecordOnly("tmp")
            ' Reads the layout item from PARAMETERS, creating it if absent. One value per field:
            ' attribute 1 holds labels, 2 type codes, 3 lookup item names, 4 row numbers and 5
            ' group names.
            dms.CreateRecord("ScreenLayout", "PARAMETERS", "PARTS.USER.DEFINED.FIELDS", DorleVo.clsDmsData.ReadAction.ReadOrCreate)
            Dim UDFCount As Integer = dms.Dcount("ScreenLayout", 4, 0)

            ' Control events are held off while the fields are added, and turned back on once all
            ' are built.
            dms.NoEvents = True
            Me.SuspendLayout()      ' stop the screen flashing
            ' The loop index is passed as the builders' field position (array slot, name suffix
            ' and value position), while Amc, read from attribute 4, sets the row. For example,
            ' field 3 with 5 in attribute 4 sits at y 150 and binds to value 3 of attribute 86.
            ' Type codes not listed here add nothing.
            For x As Integer = 1 To UDFCount
                Dim Amc As Integer = CInt(dms.datanumeric("ScreenLayout", 4, x, 0))
                Select Case dms.data("ScreenLayout", 2, x, 0)
                    Case "S" : CreateTextField(dms.data("ScreenLayout", 1, x, 0), "Text", x, Amc, dms.data("ScreenLayout", 5, x, 0))
                    Case "N" : CreateTextField(dms.data("ScreenLayout", 1, x, 0), "Numeric", x, Amc, dms.data("ScreenLayout", 5, x, 0))
                    Case "D" : CreateTextField(dms.data("ScreenLayout", 1, x, 0), "Date", x, Amc, dms.data("ScreenLayout", 5, x, 0))
                    Case "M" : CreateTextField(dms.data("ScreenLayout", 1, x, 0), "Currency", x, Amc, dms.data("ScreenLayout", 5, x, 0))
                    Case "T" : CreateTextField(dms.data("ScreenLayout", 1, x, 0), "Time", x, Amc, dms.data("ScreenLayout", 5, x, 0))
                    Case "B" : CreateBoolean(dms.data("ScreenLayout", 1, x, 0), x, Amc, dms.data("ScreenLayout", 5, x, 0))
                    Case "L" : CreateLookup(dms.data("ScreenLayout", 1, x, 0), x, Amc, dms.data("ScreenLayout", 5, x, 0), dms.data("ScreenLayout", 3, x, 0))
                End Select
            Next
            Me.ResumeLayout()
            dms.NoEvents = False

            ' fix for controls that are not refreshing in version 8.34 and above
            Me.Refresh()
            dms.RefreshControls()
            ' Makes each page current in turn and redraws it, then returns to the first page.
            For Each XTab In TabControl1.TabPages
                TabControl1.SelectedTabPage = XTab
                XTab.Refresh()
            Next
            TabControl1.SelectedTabPage = TabControl1.TabPages(0)
        Catch ex As Exception
            ' Any error ends building at the failing field and is only logged; fields already
            ' added stay on screen.
            WriteDiagnostics("frmPartsUserDefined_PopulateData - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Adds a caption at x 16 and a typed text box at x 160 on the same row, 30 pixels per row
    ''' number, so Fieldno 4 gives y 120.
    ''' </summary>
    Private Sub CreateTextField(ByVal LabelText As String, ByVal DataType As String, ByVal AmcCount As Integer, ByVal Fieldno As Integer, ByVal Group As String)
        ' purpose : This function creates a label and the appropriate field (AMC 86) 
        '           depending on the type that has been specified - string,numeric,
        '           date,currency,time
        ' entry   : label and the type of data to be created for the display
        ' exit    : no parameters    
        ' date    : 27 Feb 2008
        Dim tab As DevExpress.XtraTab.XtraTabPage

        tab = GetTab(Group)

        ' create the labels
        ReDim Preserve Labels(AmcCount - 1)
        Dim TabNo As Integer = CInt(tab.Tag)
        ' The arrays above are grown to the field position while keeping earlier entries; because
        ' positions rise through the loop, they only grow.
        Labels(AmcCount - 1) = New DorleVo.DmsLabel
        With Labels(AmcCount - 1)
            .Location = New Point(16, 30 * Fieldno)
            .Name = "Label" & AmcCount
            .TabIndex = 1
            .Text = LabelText
        End With
        tab.Controls.Add(Labels(AmcCount - 1))


        ' create the amc field 
        If Group = "" Then Group = "Default"
        ReDim Preserve TextBox(AmcCount - 1)
        TextBox(AmcCount - 1) = New DorleVo.DmsTextBox
        With TextBox(AmcCount - 1)
            ' Binds to attribute 86, subvalue 0, of the UserDefined record at value AmcCount, the
            ' same attribute that UserDefinedData reads and writes.
            .Amc = 86
            .Location = New Point(160, 30 * Fieldno)
            .MultiLine = False
            .Name = "DmsTextBox" & AmcCount
            .Password = False
            .RecordName = "UserDefined"
            .Size = New System.Drawing.Size(312, 24)
            .Svmc = 0
            .TabIndex = AmcCount

            ' A DataType outside these five leaves the box with its default type.
            Select Case DataType
                Case "Text" : .Type = DorleVo.DmsTextBox.DataType.Text
                Case "Numeric" : .Type = DorleVo.DmsTextBox.DataType.Numeric
                Case "Date" : .Type = DorleVo.DmsTextBox.DataType.Date
                Case "Currency" : .Type = DorleVo.DmsTextBox.DataType.Currency
                Case "Time" : .Type = DorleVo.DmsTextBox.DataType.Time
            End Select

            .Vmc = AmcCount
            .DmsDataControl = dms
        End With
        tab.Controls.Add(TextBox(AmcCount - 1))

    End Sub
    ''' <summary>
    ''' Booleans get no separate label: the check box carries the caption itself, starts in the
    ''' label column and has its box aligned to the far side.
    ''' </summary>
    Private Sub CreateBoolean(ByVal LabelText As String, ByVal Amc As Integer, ByVal FieldNo As Integer, ByVal Group As String)
        Try
            Dim tab As Windows.Forms.Control = GetTab(Group)
            Dim TabNo As Integer = CInt(tab.Tag)
            ReDim Preserve CheckBox(Amc - 1)
            CheckBox(Amc - 1) = New DorleVo.DmsCheckBox
            With CheckBox(Amc - 1)
                .Amc = 86
                .CheckAlign = DevExpress.Utils.HorzAlignment.Far
                .enabled = True
                .Location = New System.Drawing.Point(16, FieldNo * 30)
                .Name = "DmsCheckBox" & Amc
                .RecordName = "UserDefined"
                .Size = New System.Drawing.Size(192, 24)
                .Svmc = 0
                .TabIndex = 1
                .Text = LabelText
                .Vmc = Amc
                .DmsDataControl = dms
            End With
            tab.Controls.Add(CheckBox(Amc - 1))
        Catch ex As Exception
            WriteDiagnostics("frmPartsUserDefined_CreateBoolean - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Lookup values come from attribute 1 of the PROFILE.TABLES item named by LookupName, and new
    ''' entries cannot be added from here.
    ''' </summary>
    Private Sub CreateLookup(ByVal LabelText As String, ByVal Amc As Integer, ByVal FieldNo As Integer, ByVal Group As String, ByVal LookupName As String)

        Try
            Dim tab As Windows.Forms.Control = GetTab(Group)
            Dim TabNo As Integer = CInt(tab.Tag)
            ReDim Preserve Lookup(Amc - 1)
            ReDim Preserve Labels(Amc - 1)

            Labels(Amc - 1) = New DorleVo.DmsLabel
            With Labels(Amc - 1)
                .Location = New Point(16, 30 * FieldNo)
                .Name = "Label" & Amc
                .TabIndex = 1
                .Text = LabelText
            End With
            tab.Controls.Add(Labels(Amc - 1))

            Lookup(Amc - 1) = New DorleVo.DmsLookup
            With Lookup(Amc - 1)
                .Enabled = True
                .DefaultValue = Nothing
                .Description = Nothing
                .Location = New System.Drawing.Point(160, FieldNo * 30)
                .Name = "DmsLookup" & Amc
                .DmsRecordName = "UserDefined"
                .Amc = 86
                .Size = New System.Drawing.Size(250, 24)
                .Svmc = 0
                .TabIndex = 1
                .Vmc = Amc
                .Value = Nothing
                .LookupAmc = CStr(1)
                .LookupFileName = "PROFILE.TABLES"
                .LookupItemName = LookupName
                .AllowCreate = False
            End With

            Lookup(Amc - 1).DmsDataControl = dms
            tab.Controls.Add(Lookup(Amc - 1))
            ' Moving the lookup to child index 0 puts it in front of the other controls on the
            ' page.
            tab.Controls.SetChildIndex(Lookup(Amc - 1), 0)
        Catch ex As Exception
            WriteDiagnostics("frmPartsUserDefined_CreateLookup - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the page whose caption matches the group, where an empty group means Default, or
    ''' adds a new page with that caption.
    ''' </summary>
    Private Function GetTab(ByVal Group As String) As DevExpress.XtraTab.XtraTabPage
        Try
            Dim tab As DevExpress.XtraTab.XtraTabPage
            If Group = "" Then Group = "Default"
            For Each tab In TabControl1.TabPages
                If tab.Text = Group Then
                    ' Tag starts as the page's index when the page is created here and goes up by
                    ' one each time the page is found again; a designer page with no Tag counts
                    ' from 0.
                    tab.Tag = CInt(tab.Tag) + 1
                    Return tab
                End If
            Next
            tab = New DevExpress.XtraTab.XtraTabPage
            tab.Text = Group
            tab.Tag = TabControl1.TabPages.Count
            ' New pages copy tab0's background so they match the designer page.
            tab.BackColor = Me.tab0.BackColor
            TabControl1.TabPages.Add(tab)
            Return tab
        Catch ex As Exception
            WriteDiagnostics("frmPartsUserDefined_GetTab - Error: " & ex.Message, Nothing)
            ' A Nothing result makes the callers fail on tab.Tag. CreateBoolean and CreateLookup
            ' log it, while CreateTextField's error reaches PopulateData's handler and ends the
            ' loop.
            Return Nothing
        End Try
    End Function

    Private Sub tab0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tab0.Click

    End Sub

#Region "Properties"

    Public Property UserDefinedData() As String
        Get
            ' Reads attribute 86, at value and subvalue 0, from the record the field controls are
            ' bound to.
            Return dms.data("UserDefined", 86, 0, 0)
        End Get
        Set(ByVal Value As String)
            ' Creates a fresh UserDefined record before writing so the value has a target, then
            ' refreshes the bound controls so the fields redisplay from the new data.
            dms.createrecordonly("UserDefined")
            dms.data("UserDefined", 86, 0, 0) = Value
            dms.refreshcontrols()
        End Set
    End Property
#End Region

End Class
