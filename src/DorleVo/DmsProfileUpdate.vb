''' <summary>
''' Editor of one profile table (an item of FileName, PROFILE.TABLES by default, named by
''' ProfileId) as frmLookupEdit edits it: attribute 1 holds the entries, one per value; an entry
''' starting with "*" is deleted (hidden). The form's clsDmsData reaches it like the other data
''' controls. Clicking an entry raises ItemSelected with its position in the stored list.
''' </summary>
Public Class DmsProfileUpdate
    Inherits System.Windows.Forms.UserControl
    Implements IDmsControl

    ''' <summary>
    ''' Offset is read as a string from the hidden "#" column of the clicked row, so it is the
    ''' entry's position in attribute 1, not its row in the table.
    ''' </summary>
    Public Event ItemSelected(ByVal Offset As String)

    Private WithEvents m_DmsControl As clsDmsData
    Private WithEvents tblList As New DmsTable
    Private WithEvents btnAdd As New Button With {.Text = "Add", .Dock = DockStyle.Right}
    Private WithEvents btnDelete As New Button With {.Text = "Delete", .Dock = DockStyle.Right}
    Private m_FileName As String = "PROFILE.TABLES"
    Private m_ProfileId As String
    ''' <summary>
    ''' Table row last clicked. 0 means no row, and populate resets it to 0, so Delete does nothing
    ''' until a row is clicked again after each refill.
    ''' </summary>
    Private _CurrentRow As Integer

    Public Sub New()
        MyBase.New()
        Dim pnlButtons As New Panel With {.Dock = DockStyle.Bottom, .Height = 28}
        pnlButtons.Controls.Add(btnAdd)
        pnlButtons.Controls.Add(btnDelete)
        tblList.Dock = DockStyle.Fill
        Controls.Add(tblList)
        Controls.Add(pnlButtons)
    End Sub

    Public Property FileName() As String
        Get
            Return m_FileName
        End Get
        Set(ByVal Value As String)
            m_FileName = Value
            ' Setting FileName or ProfileId rereads the data at once. refreshdata does nothing
            ' until a data control and both names are present, so the properties can be set in any
            ' order.
            refreshdata()
        End Set
    End Property

    Public Property ProfileId() As String
        Get
            Return m_ProfileId
        End Get
        Set(ByVal Value As String)
            m_ProfileId = Value
            refreshdata()
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return m_DmsControl
        End Get
        Set(ByVal Value As clsDmsData)
            ' Assigning Nothing is ignored, so an attached data control stays attached.
            If Not IsNothing(Value) Then
                m_DmsControl = Value
                refreshdata()
            End If
        End Set
    End Property

    Private ReadOnly Property RecordName() As String
        Get
            ' The key under which clsDmsData keeps this control's copy of the record, e.g. a
            ' control named lstTypes uses "Profile*lstTypes".
            Return "Profile*" & Name
        End Get
    End Property

    ''' <summary>Reads the table again and lists the entries that are not hidden.</summary>
    Private Sub refreshdata()
        Try
            ' DesignMode stops the designer from reading records.
            If DesignMode OrElse IsNothing(m_DmsControl) OrElse String.IsNullOrEmpty(m_ProfileId) OrElse String.IsNullOrEmpty(m_FileName) Then Exit Sub
            m_DmsControl.createrecord(RecordName, m_FileName, m_ProfileId, clsDmsData.ReadAction.ReadRecord)
            populate()
        Catch ex As Exception
            clsDmsData.LogError("DmsProfileUpdate_refreshdata - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub populate()
        _CurrentRow = 0
        tblList.ClearTable()
        tblList.Cols = 2
        ' A width of 0 hides the position column. RowClick and Delete still read it. For stored
        ' values A, *B, C the rows are (1, A) and (3, C), so clicking C gives "3".
        tblList.ColWidth(1) = 0
        tblList.ColHeaderDesc(1) = "#"
        tblList.ColWidth(2) = 200
        tblList.ColHeaderDesc(2) = "Description"
        tblList.resizeTable()
        For X As Integer = 1 To m_DmsControl.Dcount(RecordName, 1, 0)
            If m_DmsControl.data(RecordName, 1, X, 0).StartsWith("*") = False Then
                tblList.AddRow(New String() {X, m_DmsControl.data(RecordName, 1, X, 0)}, False, False)
            End If
        Next
    End Sub

    Private Sub tblList_RowClick(ByVal RowNo As Integer) Handles tblList.RowClick
        Try
            _CurrentRow = RowNo
            RaiseEvent ItemSelected(tblList.data(RowNo, 1, 1))
        Catch ex As Exception
            clsDmsData.LogError("DmsProfileUpdate_tblList_RowClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click
        Try
            If IsNothing(m_DmsControl) OrElse String.IsNullOrEmpty(m_ProfileId) Then Exit Sub
            Dim LValue As String = m_DmsControl.InputBox("Description", "New Line", "")
            If LValue = "" Then Exit Sub
            ' The duplicate check compares against every stored value, hidden ones included, and
            ' uses the copy read earlier. Re-adding a deleted B is allowed, because it is stored
            ' as "*B".
            For X As Integer = 1 To m_DmsControl.Dcount(RecordName, 1, 0)
                If LValue = m_DmsControl.data(RecordName, 1, X, 0) Then
                    clsDmsData.DmsMsgbox("Error: " & LValue & " already exists!", MsgBoxStyle.Exclamation, "Error")
                    Exit Sub
                End If
            Next
            ' The record is read again with ReadLockRecord before it is changed and written.
            m_DmsControl.createrecord(RecordName, m_FileName, m_ProfileId, clsDmsData.ReadAction.ReadLockRecord)
            ' Index -1 appends the new value after the last one in attribute 1.
            m_DmsControl.data(RecordName, 1, -1, 0) = LValue
            m_DmsControl.WriteRecord(RecordName)
            populate()
        Catch ex As Exception
            clsDmsData.LogError("DmsProfileUpdate_btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        Try
            If _CurrentRow = 0 Then Exit Sub
            ' The stored position comes from the hidden column, not from the row number, because
            ' hidden entries make the two differ.
            Dim X As Integer = CInt(tblList.data(_CurrentRow, 1, 1))
            m_DmsControl.createrecord(RecordName, m_FileName, m_ProfileId, clsDmsData.ReadAction.ReadLockRecord)
            ' An entry is deleted by prefixing "*". The value stays in place, so the positions of
            ' later entries do not change.
            m_DmsControl.data(RecordName, 1, X, 0) = "*" & m_DmsControl.data(RecordName, 1, X, 0)
            m_DmsControl.WriteRecord(RecordName)
            populate()
        Catch ex As Exception
            clsDmsData.LogError("DmsProfileUpdate_btnDelete_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
