' Builds a customer's user-defined fields screen at run time and writes the values back when the
' form closes. The constructor keeps the customer id, and on load PopulateData reads the
' customer's UserDefined record through a server program and a screen layout record from
' PARAMETERS. For each layout entry that is not skipped and has a known type code, it calls one of
' three creators. Each creator asks GetTab for a page named by the entry's group and Calclocation
' for a position, then binds the new control to dms and the UserDefined record. The Closing
' handler sends the id and that record to the write program unless _Cancel has been set, either by
' Cancel or by a failed load.
Imports DorleVo

Public Class frmCustomerUserDefined
    Inherits TalvoTia.frmDmsBase

#Region "Class Level Variables"
    ''' <summary>
    ''' Sent both to the read program on load and, as the first attribute, to the write program on
    ''' close.
    ''' </summary>
    Private _CustomerId As String
    ''' <summary>
    ''' Shared by CreateTextField and CreateLookup, so text fields and lookups with the same Amc
    ''' reuse one slot.
    ''' </summary>
    Dim Labels() As DorleVo.DmsLabel
    Dim TextBox() As DorleVo.DmsTextBox
    Dim CheckBox() As DorleVo.DmsCheckBox
    Dim Lookup() As DorleVo.DmsLookup
    ''' <summary>
    ''' When True, the Closing handler skips the write. It is set by Cancel or by an exception in
    ''' PopulateData.
    ''' </summary>
    Dim _Cancel As Boolean


#End Region

    Public Sub New(CustomerId As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _CustomerId = CustomerId

    End Sub

    ''' <summary>
    ''' PopulateData catches its own errors, so this handler only logs what escapes it.
    ''' </summary>
    Private Sub frmCustomerUserDefined_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            PopulateData()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerUserDefined.frmCustomerUserDefined_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' The customer id goes into attribute 1 of a scratch record, which is the argument to the read
    ''' program. Whatever that program returns becomes the UserDefined record that every created
    ''' control binds to.
    ''' </summary>
    Private Sub PopulateData()
        Try
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("UserDefined")
            dms.data("tmp", 1, 0, 0) = _CustomerId
            dms.record("UserDefined") = dms.CallProg("WIN.CUSTOMER.USER.DEFINED.READ", dms.record("tmp"))
            dms.createrecord("ScreenLayout", "PARAMETERS", "CUSTOMER.USER.DEFINED.FIELDS", clsDmsData.ReadAction.None)
            Dim amc As Integer
            ' The number of layout entries is the count of values in attribute 4. Each entry i
            ' then reads its label from attribute 1, type code from 2, lookup item from 3, its own
            ' attribute-4 number and group from 5.
            Dim Lines As Integer = dms.DCount("ScreenLayout", 4, 0)
            ' Events and layout are held off while dozens of controls may be added, and are
            ' restored in reverse order once the loop ends.
            dms.NoEvents = True
            SuspendLayout()
            For i As Integer = 1 To Lines
                amc = CInt(dms.datanumeric("ScreenLayout", 4, i, 0))
                ' Any nonzero value in attribute 6 leaves the entry off the screen. Codes not
                ' listed below are also ignored without error.
                If dms.datanumeric("ScreenLayout", 6, i, 0) = 0 Then
                    Select Case dms.data("ScreenLayout", 2, i, 0)
                        Case "S"
                            ' The loop index i is passed into the creators' Amc parameter and the
                            ' attribute-4 number into their line-number parameter.
                            CreateTextField(dms.data("ScreenLayout", 1, i, 0), "Text", i, amc, dms.data("ScreenLayout", 5, i, 0))
                        Case "N"
                            CreateTextField(dms.data("ScreenLayout", 1, i, 0), "Numeric", i, amc, dms.data("ScreenLayout", 5, i, 0))
                        Case "D"
                            CreateTextField(dms.data("ScreenLayout", 1, i, 0), "Date", i, amc, dms.data("ScreenLayout", 5, i, 0))
                        Case "M"
                            CreateTextField(dms.data("ScreenLayout", 1, i, 0), "Currency", i, amc, dms.data("ScreenLayout", 5, i, 0))
                        Case "T"
                            CreateTextField(dms.data("ScreenLayout", 1, i, 0), "Time", i, amc, dms.data("ScreenLayout", 5, i, 0))
                        Case "B"
                            CreateBoolean(dms.data("ScreenLayout", 1, i, 0), i, amc, dms.data("ScreenLayout", 5, i, 0))
                        Case "L"
                            CreateLookup(dms.data("ScreenLayout", 1, i, 0), i, amc, dms.data("ScreenLayout", 5, i, 0), dms.data("ScreenLayout", 3, i, 0))
                        Case "X"
                            CreateTextField(dms.data("ScreenLayout", 1, i, 0), "Memo", i, amc, dms.data("ScreenLayout", 5, i, 0))

                    End Select

                End If
            Next
            ResumeLayout()
            dms.NoEvents = False
            Refresh()
            ' Runs after NoEvents is cleared, so the bound controls are refreshed with events
            ' enabled.
            dms.RefreshControls()
            ' Each page, including pages GetTab created, is selected and refreshed once, and the
            ' first page is selected again afterwards.
            For Each page As DevExpress.XtraTab.XtraTabPage In TabControl1.TabPages
                TabControl1.SelectedTabPage = page
                page.Refresh()
            Next
            TabControl1.SelectedTabPage = TabControl1.TabPages(0)
            Exit Try
        Catch ex As Exception
            ' A failed load sets the flag so that the close does not write back a partly built
            ' record.
            _Cancel = True
            WriteDiagnostics("JalriTo.frmCustomerUserDefined.PopulateData - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The label goes at x 16 and the box at x 160, both on the line from Calclocation. Labels and
    ''' TextBox are resized to exactly Amc entries, so a call with a smaller Amc than an earlier one
    ''' shrinks the arrays, though the dropped controls stay on the page.
    ''' </summary>
    Private Sub CreateTextField(LabelText As String, DataType As String, Amc As Integer, Fieldno As Integer, Group As String)
        Try
            Dim TextBoxtab = GetTab(Group)


            ReDim Preserve Labels(Amc - 1)
            Dim tabno As Integer = TextBoxtab.Tag
            Labels(Amc - 1) = New DorleVo.DmsLabel
            With Labels(Amc - 1)
                ' The label's call advances Top for a new line, so the box's call for the same
                ' line gets the same Top.
                .Location = Calclocation(16, Fieldno)
                .Name = "Label" & Amc
                .TabIndex = 1
                .Text = LabelText
                .Height = 29
                .Width = 143
            End With
            TextBoxtab.Controls.Add(Labels(Amc - 1))


            If Group = "" Then Group = "Default"
            ReDim Preserve TextBox(Amc - 1)
            TextBox(Amc - 1) = New DorleVo.DmsTextBox
            With TextBox(Amc - 1)
                .Amc = Amc
                .Location = Calclocation(160, Fieldno)
                .MultiLine = False
                .Name = "DmsTextBox" & Amc
                .Password = False
                .RecordName = "UserDefined"
                .Size = New System.Drawing.Size(150, 24)
                .Svmc = 0
                .TabIndex = Amc
                Select Case DataType
                    Case "Text"
                        .Type = 0
                    Case "Numeric"
                        .Type = 5
                    Case "Date"
                        .Type = 2
                    Case "Currency"
                        .Type = 1
                    Case "Time"
                        .Type = 3
                    Case "Memo"
                        .Type = 0
                        ' A memo keeps the row its first call returned, and three forced calls
                        ' move Top down 90 more. The box grows from 24 to 96 high, so if it starts
                        ' at Top 60, it ends at 156, and the next line begins at 180.
                        .MultiLine = True
                        Calclocation(160, Fieldno, True)
                        Calclocation(160, Fieldno, True)
                        Calclocation(160, Fieldno, True)
                        .Height = .Height * 4

                        ' Lines of a multi-line value are joined with "~" in the bound record.
                        .MultiLineSeperator = "~"
                End Select
                .Vmc = 0
                .DmsDataControl = dms

            End With
            TextBoxtab.Controls.Add(TextBox(Amc - 1))


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerUserDefined.CreateTextField - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' A checkbox has no separate label. Its own Text shows the caption, and CheckAlign Far puts
    ''' the box at the right of its 159-pixel width.
    ''' </summary>
    Private Sub CreateBoolean(LabelText As String, Amc As Integer, FieldNo As Integer, Group As String)
        Try
            Dim CheckBoxtab As System.Windows.Forms.Control
            CheckBoxtab = GetTab(Group)
            Dim tabno As Integer = CheckBoxtab.Tag
            ReDim Preserve CheckBox(Amc - 1)
            CheckBox(Amc - 1) = New DorleVo.DmsCheckBox
            With CheckBox(Amc - 1)
                .Amc = Amc
                .CheckAlign = DevExpress.Utils.HorzAlignment.Far
                .enabled = True
                .Location = Calclocation(16, FieldNo)
                .Name = "DmsCheckBox" & Amc
                .RecordName = "UserDefined"
                .Size = New System.Drawing.Size(159, 24)
                .Svmc = 0
                .TabIndex = 1
                .Text = LabelText
                .Vmc = 0
                .DmsDataControl = dms
            End With
            CheckBoxtab.Controls.Add(CheckBox(Amc - 1))


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerUserDefined.CreateBoolean - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Lookups draw their values from the PROFILE.TABLES file, using the item named in layout
    ''' attribute 3, and AllowCreate is False.
    ''' </summary>
    Private Sub CreateLookup(LabelText As String, Amc As Integer, FieldNo As Integer, Group As String, LookupName As String)
        Try
            Dim LookupTab As System.Windows.Forms.Control
            LookupTab = GetTab(Group)
            Dim tabno As Integer = LookupTab.Tag
            ReDim Preserve Lookup(Amc - 1)

            ReDim Preserve Labels(Amc - 1)
            Labels(Amc - 1) = New DorleVo.DmsLabel
            With Labels(Amc - 1)
                .Location = Calclocation(16, FieldNo)
                .Name = "Label" & Amc
                .TabIndex = 1
                .Width = 143

                .Text = LabelText
                .Height = 29
            End With
            LookupTab.Controls.Add(Labels(Amc - 1))

            Lookup(Amc - 1) = New DorleVo.DmsLookup
            With Lookup(Amc - 1)
                .Enabled = True

                .DefaultValue = Nothing
                .Description = Nothing

                .Location = Calclocation(160, FieldNo)
                .Name = "DmsLookup" & Amc
                .DmsRecordName = "UserDefined"
                .Amc = Amc
                .Size = New System.Drawing.Size(150, 24)
                .Svmc = 0
                .TabIndex = 1
                .Vmc = 0
                .Value = Nothing
                .LookupAmc = 1
                .LookupFileName = "PROFILE.TABLES"
                .LookupItemName = LookupName
                .AllowCreate = False

            End With
            Lookup(Amc - 1).DmsDataControl = dms
            LookupTab.Controls.Add(Lookup(Amc - 1))
            ' Child index 0 puts the lookup at the front of the page's z-order, above controls
            ' added earlier.
            LookupTab.Controls.SetChildIndex(Lookup(Amc - 1), 0)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerUserDefined.CreateLookup - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Function Calclocation(left As Integer, lineno As Integer, Optional ForceAddRow As Boolean = False) As System.Drawing.Point
        Static Top As Integer
        Try
            Static newcolumn As Boolean = False
            Static columnno As Integer = 0
            Static l_lineno As Integer = 0
            If lineno = 1 And ForceAddRow = False Then
                Top = 30
                newcolumn = False
                columnno = 0
            ElseIf l_lineno <> lineno Or ForceAddRow Then
                Top += 30
            End If
            ' With TabControl1 at 496 high, a new line whose Top passes 426 wraps back to 30.
            ' Every later line on that form then shifts a further 320 to the right.
            If Top + 70 > TabControl1.Height And l_lineno <> lineno Then
                Top = 30
                newcolumn = True
                columnno += 1
            End If
            l_lineno = lineno
            If newcolumn Then
                left += 320 * columnno
            End If

            Return New Point(left, Top)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerUserDefined.Calclocation - Error: " & ex.Message, Nothing)
            ' On error the control is placed at 0,0.
            Return New Point
        End Try
    End Function

    ''' <summary>
    ''' Pages are matched by their caption, and an empty group maps to "Default". A reused page's
    ''' Tag counts up by one per call, and a new page's Tag starts at the page count before it is
    ''' added. On error the method returns Nothing, which makes the calling creator fail and log its
    ''' own error.
    ''' </summary>
    Private Function GetTab(Group As String) As DevExpress.XtraTab.XtraTabPage
        Try
            Dim tab As DevExpress.XtraTab.XtraTabPage

            If Group = "" Then Group = "Default"
            For Each tab In TabControl1.TabPages
                If tab.Text = Group Then
                    tab.Tag = CInt(tab.Tag) + 1
                    Return tab
                End If
            Next
            tab = New DevExpress.XtraTab.XtraTabPage
            tab.Text = Group
            tab.AutoScroll = True
            tab.Tag = TabControl1.TabPages.Count
            ' New pages copy the background colour of the designer's tab0.
            tab.BackColor = Me.tab0.BackColor
            TabControl1.TabPages.Add(tab)

            Return tab

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerUserDefined.GetTab - Error: " & ex.Message, Nothing)
            Return Nothing
        End Try
    End Function

    Private Sub frmCustomerUserDefined_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' Cancel, or a failed load, must come before the form closes to skip the write.
            If _Cancel Then
                Return
            End If
            dms.CreateRecordOnly("UserDefined2")
            ' The write argument is the customer id, an attribute mark, then the whole UserDefined
            ' record. So the id becomes attribute 1, and the edited fields move up by one
            ' attribute.
            dms.record("UserDefined2").StringVal = _CustomerId & clsDmsData.AM & dms.record("UserDefined").StringVal
            dms.CallProg("WIN.CUSTOMER.USER.DEFINED.WRITE", dms.record("UserDefined2"))
        Catch ex As Exception
            ' A failed write is only logged, and the form still closes.
            WriteDiagnostics("JalriTo.frmCustomerUserDefined.frmCustomerUserDefined_Closing - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Sets the flag that makes the next close skip the write.
    ''' </summary>
    Public Sub Cancel()
        Try
            _Cancel = True

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerUserDefined.Cancel - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tab0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tab0.Click

    End Sub
End Class
