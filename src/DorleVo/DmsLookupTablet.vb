' A user control that shows a dropdown (txtLookup) of choices and binds the chosen entry to one
' field of a record held by a clsDmsData object, addressed by record name and the three integers
' Amc, Vmc and Svmc. Choices come either from a static list of description/value pairs set through
' Description and Value, or, when LookupItemName is set, from a list the data object returns for
' the WIN.GET.LOOKUP call with file name, item name and LookupAmc. Property setters, resizing,
' layout and the data object's RefreshData event all lead into RefreshItem. RefreshItem reloads
' the list through refreshdata only when a cache key changes, then selects the entry matching the
' stored field. User choices go back through Commitchange, which writes the field and raises
' Changed and DmsChanged, while NoListBoxUpdate and isLoaded keep selections the code makes itself
' from being written back.
Imports DevExpress.XtraPrinting.Native

''' <summary>
''' DmsChanged is the default event, so double-clicking the control in the designer wires a handler
''' for it.
''' </summary>
<System.ComponentModel.DefaultEvent("DmsChanged")> Public Class DmsLookupTablet
    Inherits System.Windows.Forms.UserControl
    Implements IDmsControl
    ''' <summary>
    ''' Changed and DmsChanged are raised together, with no arguments, after a committed selection
    ''' or after a new entry is created through the button.
    ''' </summary>
    Public Event Changed()
    Public Event DmsChanged()
    ''' <summary>
    ''' One static entry: description is the text shown in the dropdown and Value is what gets
    ''' written to the record field. In static mode the dropdown index equals the entry's position
    ''' in m_LookupItemList.
    ''' </summary>
    Public Class LookupItem
        Public Property description() As String
            Get
                Return m_Description
            End Get

            Set(ByVal Value As String)
                m_Description = Value
            End Set
        End Property
        Public Property Value() As String
            Get
                Return m_Value
            End Get

            Set(ByVal Value As String)
                m_Value = Value
            End Set
        End Property

        Private m_Description As String
        Private m_Value As String
    End Class
    ''' <summary>
    ''' Cleared whenever the lookup source changes and set again once a list has loaded.
    ''' Commitchange ignores every selection while it is False.
    ''' </summary>
    Public isLoaded As Boolean = False

    ''' <summary>
    ''' Backs both the Description and the Value arrays. Each setter resizes it to the length of the
    ''' array it receives and keeps existing entries, so the two arrays must be given in the same
    ''' order. Example: setting three descriptions and then two values leaves two entries.
    ''' </summary>
    Dim m_LookupItemList() As LookupItem
    Private m_DmsRecordName As String
    Private WithEvents m_DmsControl As clsDmsData
    Private m_LookupAmc As Integer
    Private m_LookupItemName As String
    Private m_LookupFileName As String = "PROFILE.TABLES"
    Private m_Amc As Integer
    Private m_Vmc As Integer = 0
    Private m_Svmc As Integer = 0
    ''' <summary>
    ''' Cache key of the list last loaded by refreshdata. RefreshItem builds the same key again and
    ''' reloads only when the two differ. Setting it to "" or "refresh" forces the next RefreshItem
    ''' to reload.
    ''' </summary>
    Private _ItemUpdatedIndex As String
    Private m_AllowCreate As Boolean = True
    Private m_Sorted As Boolean
    Private m_value As String
    Private m_Enabled As Boolean = True
    ''' <summary>
    ''' ResizeControl shows the create button only while this is True and AllowCreate is set.
    ''' </summary>
    Private Has_Focus As Boolean = False
    Private Refreshed As Boolean = False
    Private m_DefaultValue As String
    ''' <summary>
    ''' Raised by RefreshItem while it changes the selection itself, so that Commitchange does not
    ''' write that selection back into the record.
    ''' </summary>
    Private NoListBoxUpdate As Boolean = False
    ''' <summary>
    ''' Rebuilt on each database-backed load. The view, sorted by Description, becomes the
    ''' dropdown's data source.
    ''' </summary>
    Dim dt As DataTable
    Dim ds As DataSet
    Dim dv As DataView
    <System.ComponentModel.Category("Static Lookup"), System.ComponentModel.Browsable(True), System.ComponentModel.Description("List of Descriptions")> _
    Public Property Description() As String()
        Get
            ' If the list is Nothing, reading its Length throws and the getter returns Nothing
            ' instead of an empty array.
            Try
                Dim TmpList(m_LookupItemList.Length - 1) As String
                Dim Count As Integer
                For Each CurrentItem As LookupItem In m_LookupItemList
                    Try
                        TmpList(Count) = CurrentItem.description
                    Catch
                        clsDmsData.DmsMsgbox("We hit this error!")
                    End Try
                    Count = Count + 1
                Next
                Return TmpList
            Catch
                Return Nothing
            End Try
        End Get
        Set(ByVal Value() As String)
            Dim size As Integer
            Dim m As Integer
            ' A Nothing array is ignored. Otherwise the list is created, or resized with its
            ' values kept, any empty slots are filled, and the descriptions are overwritten in
            ' order. Example: two entries that already have values, then {"A","B","C"}, gives
            ' three entries, the third one with no value.
            If IsNothing(Value) = False Then
                Try
                    Try
                        If IsNothing(m_LookupItemList) Then
                            ReDim m_LookupItemList(Value.Length - 1)
                            For m = 0 To Value.Length - 1
                                m_LookupItemList(m) = New LookupItem
                            Next
                        Else
                            ReDim Preserve m_LookupItemList(Value.Length - 1)
                            For m = 0 To Value.Length - 1
                                If IsNothing(m_LookupItemList(m)) Then
                                    m_LookupItemList(m) = New LookupItem
                                End If
                            Next
                        End If
                    Catch
                    End Try
                    For Each CurrentItem As String In Value
                        If IsNothing(m_LookupItemList(size)) = True Then
                            m_LookupItemList(size) = New LookupItem
                        End If
                        m_LookupItemList(size).description = CurrentItem
                        size = size + 1
                    Next
                Catch
                End Try
                ' Reloads the dropdown so it shows the new descriptions.
                refreshdata()
            End If
        End Set
    End Property
    <System.ComponentModel.Category("Static Lookup"), System.ComponentModel.Browsable(True), System.ComponentModel.Description("List of Values")> _
    Public Property Value() As String()
        Get
            Try
                Dim TmpList(m_LookupItemList.Length - 1) As String
                Dim Count As Integer
                For Each CurrentItem As LookupItem In m_LookupItemList
                    TmpList(Count) = CurrentItem.Value
                    Count = Count + 1
                Next
                Return TmpList
            Catch
                Return Nothing
            End Try
        End Get
        Set(ByVal Value() As String)
            Dim size As Integer
            Dim m As Integer
            ' Same resizing as the Description setter, but only the Value of each entry is
            ' overwritten, so descriptions already set are kept.
            If IsNothing(Value) = False Then
                Try
                    Try
                        If IsNothing(m_LookupItemList) Then
                            ReDim m_LookupItemList(Value.Length - 1)
                            For m = 0 To Value.Length - 1
                                m_LookupItemList(m) = New LookupItem
                            Next
                        Else
                            ReDim Preserve m_LookupItemList(Value.Length - 1)
                            For m = 0 To Value.Length - 1
                                If IsNothing(m_LookupItemList(m)) Then
                                    m_LookupItemList(m) = New LookupItem
                                End If
                            Next
                        End If
                    Catch
                    End Try
                    For Each CurrentItem As String In Value
                        If IsNothing(m_LookupItemList(size)) = True Then
                            m_LookupItemList(size) = New LookupItem
                        End If
                        m_LookupItemList(size).Value = CurrentItem
                        size = size + 1
                    Next
                Catch
                    clsDmsData.DmsMsgbox("Err (setValue) : " & Err.Description)
                End Try
                ' refreshdata reloads the items, then RefreshItem reselects the entry whose Value
                ' equals the stored field.
                refreshdata()
                RefreshItem()
            End If
        End Set
    End Property
    Public Property DefaultValue() As String
        Get
            Return m_DefaultValue
        End Get
        Set(ByVal Value As String)
            ' An empty default clears the selection at once. A non-empty one is written by
            ' RefreshItem into the bound field, but only when that field is empty.
            m_DefaultValue = Value
            If m_DefaultValue = "" Then
                txtLookup.SelectedIndex = -1
            End If
            RefreshItem()
        End Set
    End Property
    <System.ComponentModel.Browsable(False)>
    Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return m_DmsControl
        End Get
        Set(value As clsDmsData)
            ' Nothing is ignored, so once set the data object can be replaced but not removed.
            ' Assigning the WithEvents field hooks its RefreshData event to
            ' m_DmsControl_RefreshData.
            If IsNothing(value) = False Then
                m_DmsControl = value
                RefreshItem()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hides the base Enabled. It switches the inner combo and the button instead of the
    ''' UserControl itself and resets the combo colors whichever way it is set.
    ''' </summary>
    Public Overloads Property Enabled() As Boolean
        Get
            Return m_Enabled
        End Get
        Set(ByVal Value As Boolean)
            m_Enabled = Value
            txtLookup.Enabled = m_Enabled
            Button1.Enabled = m_Enabled
            RefreshItem()
            txtLookup.BackColor = Color.White
            txtLookup.ForeColor = Color.FromArgb(37, 57, 91)
        End Set
    End Property
    Public Property DmsRecordName() As String
        Get
            Return m_DmsRecordName
        End Get
        Set(value As String)
            m_DmsRecordName = value
            RefreshItem()
        End Set
    End Property
    ''' <summary>
    ''' The value is typed as String but kept as Integer, so setting non-numeric text throws. The
    ''' cache key does not include LookupAmc, so clearing _ItemUpdatedIndex is what makes a changed
    ''' LookupAmc reload the list.
    ''' </summary>
    Public Property LookupAmc() As String
        Get
            Return m_LookupAmc
        End Get
        Set(ByVal Value As String)
            isLoaded = False
            _ItemUpdatedIndex = ""
            m_LookupAmc = Value
            RefreshItem()
        End Set
    End Property
    Public Property LookupItemName() As String
        Get
            Return m_LookupItemName
        End Get
        Set(value As String)
            ' The item name is part of the cache key, so a new name reloads the list on the next
            ' RefreshItem. isLoaded stays False until that load completes.
            m_LookupItemName = value
            isLoaded = False
            RefreshItem()
        End Set
    End Property
    Public Property LookupFileName() As String
        Get
            Return m_LookupFileName
        End Get
        Set(value As String)
            ' The file name is part of the database-mode cache key, so changing it forces a
            ' reload.
            m_LookupFileName = value
            isLoaded = False
            RefreshItem()
        End Set
    End Property
    Public Property Amc() As Integer
        Get
            Return m_Amc
        End Get
        Set(ByVal Value As Integer)
            ' RefreshItem exits early while Amc is 0, so the control shows and selects nothing
            ' until a nonzero Amc, a record name and a data object are all set.
            m_Amc = Value
            RefreshItem()
        End Set
    End Property
    Public Property Vmc() As Integer
        Get
            Return m_Vmc
        End Get
        Set(ByVal Value As Integer)
            m_Vmc = Value
            RefreshItem()
        End Set
    End Property
    Public Property Svmc() As Integer
        Get
            Return m_Svmc
        End Get
        Set(ByVal Value As Integer)
            m_Svmc = Value
            RefreshItem()
        End Set
    End Property
    Public Property AllowCreate() As Boolean
        Get
            Return m_AllowCreate
        End Get
        Set(ByVal Value As Boolean)
            ' ResizeControl hides or places the button. refreshdata sets this False for static
            ' lists, so the create button is never offered for them.
            m_AllowCreate = Value
            ResizeControl()
            RefreshItem()
        End Set
    End Property
    ''' <summary>
    ''' Runs whenever the data object raises RefreshData, so the selection follows changes made
    ''' elsewhere. Errors are swallowed.
    ''' </summary>
    Private Sub m_DmsControl_RefreshData() Handles m_DmsControl.RefreshData
        Try
            RefreshItem()
        Catch
        End Try
    End Sub
    Private Sub RefreshItem()
        Try
            ' Resets the color of the panel behind the combo, which shows as a one-pixel border.
            Panel1.BackColor = Color.DarkGray
            If IsNothing(m_DmsControl) = True Then Exit Sub
            If m_DmsRecordName = "" Then Exit Sub
            If m_Amc = 0 Then Exit Sub
            ' Both sides of And are evaluated, so the field is read even when there is no default.
            ' The default is written with NoEvents set only around the write.
            If m_DefaultValue <> "" And m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = "" Then
                m_DmsControl.NoEvents = True
                m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = m_DefaultValue
                m_DmsControl.NoEvents = False
            End If
            ' This key must be built exactly as in refreshdata, or every call would reload.
            ' Example: record "CUST" with no static list and item "TYPES" gives
            ' "CUST.PROFILE.TABLES.TYPES.0", while a static list of three gives "CUST...3".
            Dim _newItemUpdatedIndex As String
            Try
                If IsNothing(m_LookupItemList) = True Then
                    _newItemUpdatedIndex = m_DmsRecordName & "." & m_LookupFileName _
                                  & "." & LookupItemName & ".0"
                Else
                    _newItemUpdatedIndex = m_DmsRecordName & "..." & m_LookupItemList.Length
                End If
            Catch
                _newItemUpdatedIndex = "nothing"
            End Try
            If _newItemUpdatedIndex <> _ItemUpdatedIndex Then
                refreshdata()
            End If
            ' Guards the selection changes below against being committed back into the record.
            NoListBoxUpdate = True
            If m_LookupItemName = "" Then
                Try
                    If m_LookupItemList.Length > 0 Then
                        Dim icount As Integer = 0
                        ' Exact string comparison of the field against each Value. If several
                        ' entries match, the last one stays selected. An empty field leaves
                        ' nothing selected.
                        Dim value As String = m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)
                        txtLookup.SelectedIndex = -1
                        If value <> "" Then
                            For Each CurrentItem As LookupItem In m_LookupItemList
                                Try
                                If CurrentItem.Value = value = True Then
                                    txtLookup.SelectedIndex = icount
                                End If
                                Catch
                                End Try
                                icount = icount + 1
                            Next
                        End If
                        NoListBoxUpdate = False
                    Else
                        Exit Sub
                    End If
                Catch
                    txtLookup.SelectedIndex = -1
                End Try
            Else
                ' Database mode needs the file, the item and LookupAmc together; with any of them
                ' missing the selection is cleared.
                If m_LookupFileName = "" Or m_LookupItemName = "" Or m_LookupAmc = 0 Then
                    NoListBoxUpdate = False
                    txtLookup.SelectedIndex = -1
                    txtLookup.Refresh()
                    Exit Sub
                Else
                    Dim value As String
                    value = m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)
                    ' The field must hold a number because the list's Id column holds the 1-based
                    ' line position of each entry. Setting SelectedValue selects the row with that
                    ' Id, if there is one.
                    If value = "" Or IsNumeric(value) = False Then
                        txtLookup.SelectedIndex = -1
                    Else
                        Try
                            txtLookup.SelectedValue = value
                            If IsNothing(txtLookup.SelectedValue) = True Then
                                For Each obj As Object In txtLookup.Items
                                    obj.ToString()
                                Next
                            End If
                        Catch
                            txtLookup.SelectedIndex = -1
                        End Try
                    End If
                End If
                NoListBoxUpdate = False
                ' Only the database branch sets isLoaded here; in static mode it comes from
                ' refreshdata.
                isLoaded = True
            End If
        Catch ex As Exception
            LogError("DmsLookup_RefreshItem - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub DMSLookup_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ResizeControl()
    End Sub
    ''' <summary>
    ''' With create disabled, the combo fills the control less a 2-pixel border. With it enabled, a
    ''' 37-pixel strip on the right holds the button. Example: width 200 gives a combo 163 wide and
    ''' the button at x 170. The panel sits at the origin, 2 pixels larger than the combo at (1,1).
    ''' </summary>
    Private Sub ResizeControl()
        Try
            If m_AllowCreate = False Then
                Button1.Visible = False
                txtLookup.Size = New System.Drawing.Size(Me.Size.Width - 2, Me.Size.Height - 2)
                Panel1.Size = New System.Drawing.Size(txtLookup.Size.Width + 2, txtLookup.Size.Height + 2)
            Else
                If Has_Focus = True Then
                    Button1.Visible = True
                Else
                    Button1.Visible = False
                End If
                txtLookup.Size = New System.Drawing.Size(Me.Size.Width - 37, Me.Size.Height)
                Panel1.Size = New System.Drawing.Size(txtLookup.Size.Width + 2, txtLookup.Size.Height + 2)
                Button1.Location = New System.Drawing.Point(txtLookup.Size.Width + 7, 0)
            End If
            txtLookup.Location = New System.Drawing.Point(1, 1)
            Panel1.Location = New System.Drawing.Point(0, 0)
            ' Every resize, enter and leave therefore also re-reads the bound field.
            RefreshItem()
        Catch ex As Exception
            LogError("DmsLookup_ResizeControl - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the dropdown items for the current mode and stores the matching cache key before
    ''' loading. Nothing is loaded without a data object or in the designer.
    ''' </summary>
    Private Sub refreshdata()
        Try
            If IsNothing(m_DmsControl) Then
                Exit Sub
            End If
            If Me.DesignMode Then
                Exit Sub
            End If
            Try
                If IsNothing(m_DmsControl) And m_LookupItemName <> "" And IsNothing(m_LookupItemList) = True Then
                    Exit Sub
                End If
            Catch
                Exit Sub
            End Try
            ' Storing the key first matters: setting AllowCreate below calls back into
            ' RefreshItem, which then finds a matching key and does not call refreshdata again.
            Try
                If IsNothing(m_LookupItemList) Then
                    _ItemUpdatedIndex = m_DmsRecordName & "." & m_LookupFileName _
                                  & "." & LookupItemName & ".0"
                Else
                    _ItemUpdatedIndex = m_DmsRecordName & "..." & m_LookupItemList.Length
                End If
            Catch
                _ItemUpdatedIndex = "nothing"
                Exit Sub
            End Try
            isLoaded = False
            If m_LookupItemName = "" Then
                Try
                    If m_LookupItemList.Length > 0 Then
                        ' Unsorted, in list order, so a dropdown index equals the entry's position
                        ' in m_LookupItemList, which Commitchange and RefreshItem rely on.
                        txtLookup.Sorted = False
                        txtLookup.Items.Clear()
                        For Each CurrentItem As LookupItem In m_LookupItemList
                            txtLookup.Items.Add(CurrentItem.description)
                        Next
                        Refreshed = True
                        AllowCreate = False
                        isLoaded = True
                    Else
                        Exit Sub
                    End If
                Catch
                    Exit Sub
                End Try
            Else
                If DesignMode = True Then
                    txtLookup.Items.Clear()
                    txtLookup.Items.Add(m_DmsRecordName & "(" & CStr(m_Amc) & "," & CStr(m_Vmc) & "," & CStr(m_Svmc) & ")")
                    Exit Sub
                Else
                    If m_LookupFileName = "" Or m_LookupItemName = "" Or m_LookupAmc = 0 Then
                        Exit Sub
                    End If
                    If IsNothing(m_DmsControl) Then
                        Exit Sub
                    End If
                    ' Record names include Me.Name, so lookups sharing one data object keep
                    ' separate work records only if their names differ. The request record carries
                    ' file, item and LookupAmc in fields 1 to 3, and the CallProg result is stored
                    ' as the IntLookup record.
                    m_DmsControl.NoEvents = True
                    m_DmsControl.CreateRecordOnly("IntLookup*" & Me.Name)
                    m_DmsControl.CreateRecordOnly("tmp*" & Me.Name)
                    m_DmsControl.data("tmp*" & Me.Name, 1, 0, 0) = m_LookupFileName
                    m_DmsControl.data("tmp*" & Me.Name, 2, 0, 0) = m_LookupItemName
                    m_DmsControl.data("tmp*" & Me.Name, 3, 0, 0) = m_LookupAmc
                    m_DmsControl.record("IntLookup*" & Me.Name) = m_DmsControl.CallProg("WIN.GET.LOOKUP", m_DmsControl.record("tmp*" & Me.Name))
                    Dim rec As PrideRel.DynamicArray
                    rec = m_DmsControl.record("IntLookup*" & Me.Name)
                    ' Each value of attribute 1 of the result is one entry. Its 1-based position
                    ' becomes the Id, which is what gets stored in the bound field.
                    Dim xcount As Integer = rec.DCount(1)
                    dt = New DataTable
                    ds = New DataSet
                    dv = New DataView
                    dt.TableName = "Data"
                    dt.Columns.Add("Id", Type.GetType("System.String"), "")
                    dt.Columns.Add("Description", Type.GetType("System.String"), "")
                    ds.Tables.Add(dt)
                    dv = ds.Tables("Data").DefaultView
                    For I As Integer = 1 To xcount
                        Try
                            ' Entries that are empty or start with "*" are skipped, but positions
                            ' still count. Example: "Red", "*old", "Blue" give rows with Id 1 Red
                            ' and Id 3 Blue.
                            If rec.Extract(1, I).StartsWith("*") = False And rec.Extract(1, I) <> "" Then
                                Try
                                    Dim Dr As DataRow = dt.NewRow
                                    Dr.Item("Id") = I
                                    Dr.Item("Description") = rec.Extract(1, I)
                                    dt.Rows.Add(Dr)
                                Catch
                                    clsDmsData.DmsMsgbox("err 1 - " & Err.Number & " " & Err.Description)
                                End Try
                            End If
                        Catch
                            clsDmsData.DmsMsgbox("err 2 - " & Err.Number & " " & Err.Description)
                        End Try
                    Next
                    ' Sorted by description for display. ValueMember Id still maps any row back to
                    ' its original position.
                    dv.Sort = "Description"
                    With txtLookup
                        .DataSource = dv
                        .ValueMember = "Id"
                        .DisplayMember = "Description"
                        .Sorted = False
                        .Refresh()
                        Me.Refresh()
                    End With
                    ' The request and result records were written while NoEvents was set; it is
                    ' cleared here and also in the error handler.
                    m_DmsControl.NoEvents = False
                    txtLookup.SelectedIndex = -1
                End If
            End If
            Refreshed = True
            isLoaded = True
        Catch ex As Exception
            m_DmsControl.NoEvents = False
            LogError("DmsLookup_refreshdata - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub LogError(ByVal Msg As String)

    End Sub
    ''' <summary>
    ''' Marks focus and relayouts so the create button appears only while the control is focused.
    ''' </summary>
    Protected Overloads Overrides Sub OnEnter(ByVal e As System.EventArgs)
        MyBase.OnEnter(e)
        Has_Focus = True
        ResizeControl()
    End Sub
    Protected Overloads Overrides Sub OnLeave(ByVal e As System.EventArgs)
        MyBase.OnLeave(e)
        Has_Focus = False
        ResizeControl()
    End Sub
    ''' <summary>
    ''' Asks for new text; an empty answer or Cancel does nothing. The text goes to the data
    ''' object's WIN.LOOKUP.ADD.LINE call together with file, item and LookupAmc. Field 1 of the
    ''' result, read as a number, is written directly into the bound field, bypassing Commitchange.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim newChange As String
            newChange = InputBox("New Field", "Create")
            If newChange <> "" Then
                m_DmsControl.CreateRecordOnly("IntLookup*" & Me.Name)
                m_DmsControl.data("IntLookup*" & Me.Name, 1, 0, 0) = m_LookupFileName
                m_DmsControl.data("IntLookup*" & Me.Name, 2, 0, 0) = m_LookupItemName
                m_DmsControl.data("IntLookup*" & Me.Name, 3, 0, 0) = m_LookupAmc
                m_DmsControl.data("IntLookup*" & Me.Name, 4, 0, 0) = newChange

                m_DmsControl.CreateRecordOnly("tmpLookup*" & Me.Name)
                m_DmsControl.record("tmpLookup*" & Me.Name) = m_DmsControl.CallProg("WIN.LOOKUP.ADD.LINE", m_DmsControl.record("IntLookup*" & Me.Name))
                m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = m_DmsControl.datanumeric("tmpLookup*" & Me.Name, 1, 0, 0)
                isLoaded = False
                ' Forces the next RefreshItem to reload, so the new entry appears and is selected
                ' from the updated field.
                _ItemUpdatedIndex = "refresh"
                RefreshItem()
                RaiseEvent Changed()
                RaiseEvent DmsChanged()
            End If
        Catch ex As Exception
            LogError("DmsLookup_Button1_Click - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Passes focus on to the inner combo.
    ''' </summary>
    Private Sub DmsLookup_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Enter
        txtLookup.Focus()
    End Sub
    Private Sub Button1_ChangeUICues(ByVal sender As Object, ByVal e As System.Windows.Forms.UICuesEventArgs) Handles Button1.ChangeUICues

    End Sub
    Private Sub txtLookup_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLookup.GotFocus
        txtLookup.BackColor = Color.LemonChiffon
    End Sub
    Private Sub txtLookup_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLookup.LostFocus
        ' If text was typed but not committed, KeyUp has already cut it down to a prefix that
        ' matched. The first entry starting with it is selected and committed.
        If _ManualEdit = True And _ManualText <> "" Then
            txtLookup.SelectedIndex = txtLookup.FindString(_ManualText)
            Commitchange()
        End If
        txtLookup.BackColor = Color.White
        txtLookup.SelectionLength = 0
        txtLookup.SelectionStart = 0
    End Sub
    ''' <summary>
    ''' Returns the combo's current text, which can be typed text rather than a list entry.
    ''' </summary>
    Public ReadOnly Property SelectedItem() As String
        Get
            Try
                Return txtLookup.Text
            Catch ex As Exception
                Return ""
            End Try
        End Get
    End Property
    Private Sub DmsLookup2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Each layout pass re-reads the bound field and restores the text color.
    ''' </summary>
    Private Sub DmsLookup_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout
        RefreshItem()
        txtLookup.ForeColor = Color.FromArgb(37, 57, 91)
    End Sub
    ''' <summary>
    ''' Raised only for user choices, not for indexes set in code, which, together with
    ''' NoListBoxUpdate, keeps RefreshItem from writing back.
    ''' </summary>
    Private Sub txtLookup_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLookup.SelectionChangeCommitted
        Commitchange()
    End Sub
    Private Sub Commitchange()
        Try
            ' Nothing is written until a list has loaded, or while RefreshItem is setting the
            ' selection.
            If NoListBoxUpdate = True Or isLoaded = False Then
                Exit Sub
            End If
            If m_LookupItemName = "" Then
                Try
                    If IsNothing(m_LookupItemList) = False Then
                        Refreshed = False
                        ' Uses the dropdown index as the list position. With no selection the
                        ' index of -1 throws and the empty catch skips the write, but the events
                        ' below are still raised.
                        m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = m_LookupItemList(txtLookup.SelectedIndex).Value
                        _SelectedText = m_LookupItemList(txtLookup.SelectedIndex).description
                        Refreshed = True
                    End If
                Catch  ex As Exception
                End Try
            Else
                If txtLookup.SelectedIndex <> -1 Then
                    ' Writes the selected row's Id, the entry's 1-based position in the lookup
                    ' result, not its description.
                    m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = txtLookup.SelectedValue
                    _SelectedText = txtLookup.Text
                End If
            End If
            ' Raises Validated for the hosting form, then RefreshControls on the data object so
            ' other bound controls can pick up the new value.
            MyBase.OnValidated(New EventArgs)
            m_DmsControl.RefreshControls()
            RaiseEvent Changed()
            RaiseEvent DmsChanged()
        Catch ex As Exception
            LogError("DmsLookup_Commitchange - Error: " & ex.Message)
        End Try
        ' Cleared even when the commit fails, so LostFocus does not commit the same typed text
        ' twice.
        _ManualEdit = False
    End Sub
    ''' <summary>
    ''' Set only by Commitchange, so it stays empty until the user commits a choice and is not
    ''' updated when the field changes elsewhere.
    ''' </summary>
    Private _SelectedText As String
    Public ReadOnly Property SelectedText() As String
        Get
            Return _SelectedText
        End Get
    End Property
    ''' <summary>
    ''' Keeps the inner combo's font in step with the control's.
    ''' </summary>
    Private Sub DmsLookup_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FontChanged
        txtLookup.Font = Me.Font
    End Sub
    Private _ManualEdit As Boolean = False
    Private _ManualText As String
    ''' <summary>
    ''' Tab is ignored so that moving focus leaves the text alone. Enter commits the best prefix
    ''' match.
    ''' </summary>
    Private Sub txtLookup_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLookup.KeyUp
        Try
            Dim TheIndex As Integer
            If e.KeyCode = Keys.Tab Then
                Exit Sub
            End If
            If (e.KeyCode = Keys.Enter Or e.KeyCode = Keys.LineFeed) And _ManualText <> "" Then
                txtLookup.SelectedIndex = txtLookup.FindString(_ManualText)
                Commitchange()
                txtLookup.DroppedDown = False
            Else
                ' Trims the typed text one character at a time from the end until some entry
                ' starts with it (FindString ignores case), or nothing is left. Example: with
                ' "Blue" and "Black", typing "Blx" trims to "Bl" and selects the first entry
                ' starting with it.
                _ManualText = txtLookup.Text
                Do
                    TheIndex = txtLookup.FindString(_ManualText)
                    If TheIndex = -1 Then
                        _ManualText = _ManualText.Remove(_ManualText.Length - 1, 1)
                    End If
                Loop Until TheIndex <> -1 Or _ManualText = ""
                If _ManualText = "" Then
                    txtLookup.SelectedIndex = -1
                Else
                    txtLookup.SelectedIndex = txtLookup.FindString(_ManualText)
                End If
                ' Opens the list, puts the trimmed text back with the caret at its end, and marks
                ' a manual edit so that LostFocus commits it.
                txtLookup.DroppedDown = True
                txtLookup.Text = _ManualText
                txtLookup.SelectionStart = txtLookup.Text.Length
                _ManualEdit = True
            End If
        Catch ex As Exception
            LogError("DmsLookup_txtLookup_KeyUp - Error: " & ex.Message)
        End Try
    End Sub
End Class
