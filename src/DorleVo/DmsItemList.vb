' Lets the user pick one entry from a list that CallProg returns, and stores the chosen value into
' a field of a named record held by a clsDmsData object. Assigning DmsDataControl starts SetupData
' on a background thread. SetupData writes the lookup parameters into a temporary record, calls
' the list program and keeps the reply in tmpList, then FinishSetup fills txtLookup on the UI
' thread. Choosing an item writes its value to the record. The data object's RefreshData event
' drives the reverse path, selecting the item that matches the record's current value, while
' NoEvents and Populated hold that path back during setup.
Imports PrideRel

Public Class DmsItemList
    Inherits System.Windows.Forms.UserControl

    Implements IDmsControl

    Public Enum SelectionList
        None = 0
        Sales_Ledger_Lease_Company = 1
        Sales_Ledger_Internal = 2
        ' Other names the designer files use for these values (aliases).
        Code = None
        Combo = None
        LookupFile = None
        Regular = None
        [Single] = None
        SingleSelection = None
    End Enum

    Dim refreshed As Boolean
    ''' <summary>
    ''' Reply of the list program: position 1 holds the display texts and position 2 the stored
    ''' values (with Prefix), matched by the same 1-based index.
    ''' </summary>
    Dim tmpList As DynamicArray = New DynamicArray()


    Private m_DmsRecordName As String
    Private m_LookupAmc As Long

    Private m_DisplayId As Boolean
    Private m_LookupFileName As String
    Private m_Amc As Integer
    Private m_Vmc As Integer
    Private m_Svmc As Integer
    Private m_Prefix As String
    Private m_Selection As SelectionList
    Private m_Sorted As Boolean


    Private m_Enabled As Boolean = True

    Private WithEvents m_DmsControl As clsDmsData
    ''' <summary>
    ''' Set only by refreshdata after a successful fill; RefreshAllData runs SetupData again while
    ''' it is False.
    ''' </summary>
    Dim Populated As Boolean = False
    ''' <summary>
    ''' True from the moment a data control is assigned until FinishSetup runs; RefreshAllData does
    ''' nothing meanwhile.
    ''' </summary>
    Dim NoEvents As Boolean = False

    Overloads Property Enabled() As Boolean
        Get
            Enabled = m_Enabled
        End Get
        Set(ByVal Value As Boolean)
            m_Enabled = Value
            ' Only the inner list is switched; the user control's own Enabled is left untouched.
            txtLookup.Enabled = m_Enabled
        End Set
    End Property

    Public Overloads Property Sorted() As Boolean
        Get
            Sorted = m_Sorted
        End Get
        Set(ByVal Value As Boolean)
            m_Sorted = Value
        End Set
    End Property

    Public Property DmsRecordName() As String
        Get
            DmsRecordName = m_DmsRecordName
        End Get
        Set(ByVal Value As String)
            m_DmsRecordName = Value
            refreshed = False
            ' refreshdata only refills the items from the current tmpList; a new parameter value
            ' reaches the list program only on the next SetupData.
            refreshdata()
        End Set
    End Property

    Public Property LookupAmc() As Integer
        Get

            LookupAmc = m_LookupAmc
        End Get
        Set(ByVal Value As Integer)
            m_LookupAmc = Value
            refreshdata()
        End Set
    End Property

    Public Property DisplayId() As Boolean
        Get
            DisplayId = m_DisplayId
        End Get
        Set(ByVal Value As Boolean)
            m_DisplayId = Value
            refreshdata()
        End Set
    End Property

    Public Property LookupFileName() As String
        Get
            LookupFileName = m_LookupFileName
        End Get
        Set(ByVal Value As String)
            m_LookupFileName = Value
            refreshdata()
        End Set
    End Property

    Public Property Amc() As Integer
        Get
            Amc = m_Amc
        End Get
        Set(ByVal Value As Integer)
            m_Amc = Value
            refreshdata()
        End Set
    End Property

    Public Property Vmc() As Integer
        Get
            Vmc = m_Vmc
        End Get
        Set(ByVal Value As Integer)
            m_Vmc = Value
            refreshdata()
        End Set
    End Property

    Public Property Svmc() As Integer
        Get
            Svmc = m_Svmc
        End Get
        Set(ByVal Value As Integer)
            m_Svmc = Value
            refreshdata()
        End Set
    End Property

    Public Property Prefix() As String
        Get
            Prefix = m_Prefix
        End Get
        Set(ByVal Value As String)
            m_Prefix = Value
            refreshdata()
        End Set
    End Property

    Public Property Selection() As SelectionList
        Get
            Selection = m_Selection
        End Get
        Set(ByVal Value As SelectionList)
            m_Selection = Value
            refreshdata()
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> _
 Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            DmsDataControl = m_DmsControl
        End Get
        Set(ByVal Value As clsDmsData)
            ' Nothing is ignored, so the previous data control stays in place.
            If Not IsNothing(Value) Then
                Dim t As New System.Threading.Thread(AddressOf SetupData)
                ' Assigned before Start, so the new thread's SetupData sees this value.
                m_DmsControl = Value
                NoEvents = True
                t.Start()
            End If
        End Set
    End Property

    Private Sub LogError(ByVal Msg As String)

    End Sub


    Private Sub SetupData()
        Try

            If Me.DesignMode Then Exit Sub

            NoEvents = True

            ' The record name depends on the control's Name, so each differently named control on
            ' a form gets its own parameter record.
            m_DmsControl.createrecord("tmp" & Name, "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateRecordOnly)
            m_DmsControl.set_data("tmp" & Name, 1, 0, 0, m_LookupFileName)
            m_DmsControl.set_data("tmp" & Name, 2, 0, 0, m_LookupAmc)
            m_DmsControl.set_data("tmp" & Name, 3, 0, 0, Prefix)
            m_DmsControl.set_data("tmp" & Name, 4, 0, 0, m_Selection)

            ' Runs on the background thread; if it throws, tmpList keeps its earlier content and
            ' FinishSetup still runs below.
            tmpList = m_DmsControl.CallProg("WIN.POPULATE.LIST.BOX", m_DmsControl.get_record("tmp" & Name))

        Catch ex As Exception
            LogError("DmsItemList_SetupData - Error: " & ex.Message)
        End Try

        Try
            ' SetupData also runs synchronously from RefreshAllData on the UI thread, where no
            ' marshalling is needed.
            If Me.InvokeRequired Then
                Me.Invoke(New System.Windows.Forms.MethodInvoker(AddressOf FinishSetup))
            Else
                FinishSetup()
            End If
        Catch ex As Exception
            LogError("DmsItemList_SetupData - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub FinishSetup()
        refreshdata()
        NoEvents = False
    End Sub

    Private Sub refreshdata()

        Dim antr As Long

        Dim ctr As Long

        Try

            If Me.DesignMode Then
                ' Designer view shows a placeholder such as "CUST(1,0,0)" for DmsRecordName
                ' "CUST", Amc 1, Vmc 0, Svmc 0.
                txtLookup.Items.Add(m_DmsRecordName & "(" & m_Amc & "," & m_Vmc & "," & m_Svmc & ")")
                Exit Sub
            End If

            ' Without a lookup file the items stay as they are and Populated stays False.
            If m_LookupFileName = "" Then Exit Sub

            antr = tmpList.DCount(1)

            txtLookup.Items.Clear()

            ' DCount(1) gives the number of display texts; SelectedIndex n then maps to entry n+1.
            For ctr = 1 To antr

                txtLookup.Items.Add(tmpList.Extract(1, ctr))

            Next

            Populated = True
            NoEvents = False

        Catch ex As Exception
            LogError("DmsItemList_refreshdata - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub txtLookup_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLookup.SelectedIndexChanged
        Try
            If txtLookup.SelectedIndex = -1 Then
                m_DmsControl.set_data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc, "")
            Else
                ' Mid drops the prefix: with Prefix "AB" and entry "AB123" the value is "123".
                ' Writing only on a change avoids a redundant set_data when RefreshAllData selects
                ' the item that already matches.
                If m_DmsControl.get_data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) <> Mid(tmpList.Extract(2, txtLookup.SelectedIndex + 1), Len(Prefix) + 1, 9999) Then
                    m_DmsControl.set_data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc, Mid(tmpList.Extract(2, txtLookup.SelectedIndex + 1), Len(Prefix) + 1, 9999))
                End If
            End If
            ' Raises Validating so the form's validation handlers see the new selection.
            OnValidating(New System.ComponentModel.CancelEventArgs())
        Catch ex As Exception
            LogError("DmsItemList_txtLookup_SelectedIndexChanged - Error: " & ex.Message)
        End Try

    End Sub
    Public Sub RefreshAllData()

        Dim antr As Integer
        Dim ctr As Integer

        Dim val As String

      
        Try

            If tmpList.StringVal = "" Then Exit Sub

            If m_DmsRecordName = "" Then Exit Sub

            If m_Amc = 0 Then Exit Sub

            ' Counts position 2, the stored values, while refreshdata filled the list from the
            ' count of position 1; the loop assumes both have the same length.
            antr = tmpList.DCount(2)


            If m_LookupFileName = "" Then Exit Sub

            If NoEvents Then Exit Sub

            ' Runs the whole setup synchronously on the calling thread; if it still fails to
            ' populate, nothing is selected.
            If Not Populated Then
                SetupData()
            End If

            If Not Populated Then
                Exit Sub
            End If


            val = m_DmsControl.get_data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)

            For ctr = 1 To antr

                ' Compares with the prefix added back: value "123" with Prefix "AB" matches entry
                ' "AB123". With no match the current selection is left as it was.
                If tmpList.Extract(2, ctr) = Prefix & val Then
                    Try
                        ' Setting the index raises SelectedIndexChanged, which finds the same
                        ' value and skips the write; a failure here is swallowed and the search
                        ' stops at the first match.
                        txtLookup.SelectedIndex = ctr - 1
                        Exit For
                    Catch

                    End Try
                End If

            Next


        Catch ex As Exception
            LogError("DmsItemList_RefreshAllData - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub m_DmsControl_RefreshData() Handles m_DmsControl.RefreshData
        RefreshAllData()
    End Sub

    Private Sub DmsItemList_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        ' Keeps the list control the same size as the user control.
        txtLookup.Size = Size
    End Sub

End Class
