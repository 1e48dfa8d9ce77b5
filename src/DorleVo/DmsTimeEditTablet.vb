' Binds a DevExpress time editor to one field of a clsDmsData record, addressed by RecordName plus
' the Amc, Vmc and Svmc positions. Reading Text fetches the stored field and output-converts it
' with the "MT" code. Writing Text input-converts the value, stores it and raises DmsUpdated. The
' editor's GotFocus, Leave, Validating and Validated events all push edits through updateData,
' while the data object's RefreshData event pulls the stored value back into the editor via
' Refresh. A data object must be assigned through DmsDataControl first; until then Text reads
' empty and writes are dropped.
Imports System.ComponentModel
Imports DevExpress.XtraEditors

Public Class DmsTimeEditTablet
    Implements IDmsControl

    Private m_DmsRecordName As String
    Private m_Amc, m_Vmc, m_Svmc As Integer
    ''' <summary>
    ''' Declared WithEvents so assigning a new data object moves the RefreshData handler onto it.
    ''' </summary>
    Private WithEvents m_DmsControl As clsDmsData
    Private m_Multiline As Boolean = False
    Private m_Enabled As Boolean = True
    Private m_Visible As Boolean = True
    Private _dmsuser As UserDetails
    Private resizeok As Boolean = True
    Dim _MultiLineSeperator As String
    Private MobileValidationProgress As Boolean = False
    Private _EmailAddressValidationinProgress As Boolean = False

    Private Sub DmsTimeEdit1_GotFocus(sender As Object, e As EventArgs) Handles DmsTimeEdit1.GotFocus
        updateData()
    End Sub

    Private Sub DmsTimeEdit1_Leave(sender As Object, e As EventArgs) Handles DmsTimeEdit1.Leave
        updateData()
    End Sub

    Private Sub DmsTimeEdit1_Validated(sender As Object, e As EventArgs) Handles DmsTimeEdit1.Validated
        updateData()
    End Sub


    ''' <summary>
    ''' Created on first read, so callers never receive Nothing.
    ''' </summary>
    Private Property localDmsUser() As UserDetails
        Get
            If IsNothing(_dmsuser) Then
                _dmsuser = New UserDetails
            End If
            Return _dmsuser
        End Get
        Set(value As UserDetails)
            _dmsuser = value
        End Set
    End Property

    Public Property Visible() As Boolean
        Get
            Return m_Visible
        End Get
        Set(value As Boolean)
            m_Visible = value
            MyBase.Visible = value

            ' Hiding only hides the editor, while showing also refits the editor to the control's
            ' current size.
            If value Then
                DmsTimeEdit1.Visible = True
                resizeboxes()
            Else
                DmsTimeEdit1.Visible = False
            End If
        End Set
    End Property

    Public Shadows Property Enabled() As Boolean
        Get
            Return m_Enabled
        End Get
        Set(value As Boolean)
            m_Enabled = value

            ' Disabling leaves the base control enabled and instead makes the editor read-only and
            ' removes it from the tab order, so its value stays visible.
            If Not m_Enabled Then
                DmsTimeEdit1.ReadOnly = True
                DmsTimeEdit1.TabStop = False
            Else
                DmsTimeEdit1.ReadOnly = False
                DmsTimeEdit1.TabStop = True
            End If
            resizeboxes()
        End Set
    End Property


    Public Property RecordName() As String
        Get
            Return m_DmsRecordName
        End Get
        Set(value As String)
            m_DmsRecordName = value
        End Set
    End Property

    Public Property Amc() As Integer
        Get
            Return m_Amc
        End Get
        Set(value As Integer)
            m_Amc = value
        End Set
    End Property

    Public Property Vmc() As Integer
        Get
            Return m_Vmc
        End Get
        Set(value As Integer)
            m_Vmc = value
        End Set
    End Property
    Public Property Svmc() As Integer
        Get
            Return m_Svmc
        End Get
        Set(value As Integer)
            m_Svmc = value
        End Set
    End Property
    <Browsable(False)>
    Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return m_DmsControl
        End Get
        Set(value As clsDmsData)
            ' Nothing is ignored, so once a data object is attached it can be replaced but not
            ' cleared.
            If Not IsNothing(value) Then
                m_DmsControl = value
            End If
        End Set

    End Property

    Public Overrides Property Text As String
        Get

            ' The designer shows the binding instead of data, e.g. a record name R with positions
            ' 1, 2, 0 displays "R(1,2,0)".
            If DesignMode Then
                Return m_DmsRecordName & "(" & m_Amc & "," & m_Vmc & "," & m_Svmc & ")"
            Else
                If IsNothing(m_DmsControl) Then Return String.Empty
                Try
                    ' Assigning to Text here sets the Get's return value. An empty stored field is
                    ' returned unconverted, and any failure while reading or converting returns an
                    ' empty string.
                    Text = m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)
                    If Text = "" Then Exit Property

                    Return m_DmsControl.Oconv(Text, "MT")

                Catch ex As Exception
                    Text = ""

                End Try
            End If


        End Get
        Set(value As String)
            Try

                Dim formatedData As String

                ' Either "." or ":" is accepted as the separator, e.g. "9.30" becomes "9:30". A
                ' value starting with a colon, such as ":30", gets ":00" appended, giving
                ' ":30:00".
                value = value.Replace(".", ":")
                If value.IndexOf(":") = 0 Then value += ":00"

                ' Conversion, storage and the event share one Try that swallows errors. With no
                ' data object or an unconvertible value, nothing is stored and DmsUpdated is not
                ' raised.
                formatedData = m_DmsControl.Iconv(value, "MT")
                m_DmsControl.Data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = formatedData
                RaiseEvent DmsUpdated()

            Catch
            End Try

        End Set
    End Property


    ''' <summary>
    ''' Returns True for branch "0" or "*" without checks. Otherwise it caches BRANCHES.ALL in a
    ''' record named after this control and compares the branch's entry (value BranchNo+1) with the
    ''' user's company. On a mismatch it searches field 12 of the user's staff record: if the branch
    ''' is not found it shows an error and returns False; if found it asks about a cross company
    ''' posting, returning False on No and filling NominalCode on Yes. Any exception, such as a
    ''' non-numeric BranchNo, ends in True.
    ''' </summary>
    Private Function checkBranch(BranchNo As String, ByRef NominalCode As String) As Boolean
        Try
            If BranchNo <> "0" And BranchNo <> "*" Then
                'should check to see if branch number is for current company.
                If Not m_DmsControl.RecordExists("int*tmpbranch*" & Name) Then
                    m_DmsControl.CreateRecord("int*tmpbranch*" & Name, "PARAMETERS", "BRANCHES.ALL", clsDmsData.ReadAction.ReadRecord)
                End If
                If (m_DmsControl.data("int*tmpbranch*" & Name, CInt(BranchNo) + 1, 2, 0)) <> localDmsUser.CompanyNo Then
                    'branch not in list
                    'check with staff

                    If Not m_DmsControl.RecordExists("Staff") Then m_DmsControl.createrecord("Staff", "STAFF", localDmsUser.StaffNo, clsDmsData.ReadAction.ReadRecord)
                    If m_DmsControl.locate("Staff", BranchNo, 12, 1) = 0 Then
                        clsDmsData.DMSMSGBOX("Error : Branch code is invalid", MsgBoxStyle.Exclamation, Nothing)
                        Return False
                    Else
                        If clsDmsData.DMSMSGBOX("This is a cross company posting, Continue?", MsgBoxStyle.YesNo, "Cross Company Posting") = vbNo Then
                            Return False
                        Else
                            'cross company posting
                            'get nominal. code from Int.parameters record
                            NominalCode = m_DmsControl.data("int*tmpbranch*" & Name, CInt(BranchNo) + 1, 2, 0)
                        End If
                    End If
                End If
            End If
        Catch
        End Try
        Return True
    End Function ' end checkBranch 
    ''' <summary>
    ''' Each read of Text goes back to the data record. Time is only set for a non-empty value,
    ''' because CDate would throw on an empty string.
    ''' </summary>
    Public Function Refresh()

        DmsTimeEdit1.Text = Text
        If Text <> "" Then DmsTimeEdit1.Time = CDate(Text)

        Return Nothing
    End Function

    Private Sub m_DmsControl_RefreshData() Handles m_DmsControl.RefreshData
        Refresh()
    End Sub
    Private Sub mybase_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize

        If resizeok Then resizeboxes()

    End Sub

    Private Sub resizeboxes()
        Try
            ' Keeps the editor filling the whole control; sizing errors are ignored.
            DmsTimeEdit1.Size = MyBase.Size
        Catch
        End Try
    End Sub

    Private Sub updateData()
        ' Writes back only when the editor differs from the stored, converted value, so repeated
        ' focus and validation events do not raise DmsUpdated again. Time is then reset from the
        ' re-read value.
        If Text <> DmsTimeEdit1.Text Then
            Text = DmsTimeEdit1.Text
            If Text <> "" Then DmsTimeEdit1.Time = CDate(Text)
        End If
        resizeok = True
    End Sub
    ''' <summary>
    ''' Raised after each successful write through Text.
    ''' </summary>
    Public Event DmsUpdated()

    Private Sub DmsTimeEdit1_Validating(sender As Object, e As CancelEventArgs) Handles DmsTimeEdit1.Validating
        updateData()
    End Sub

End Class
