''' <summary>
''' Shows one field of a clsDmsData record as a check button, the field being addressed by
''' RecordName plus the Amc, Vmc and Svmc positions. Setting any of those four properties, or a
''' RefreshData event from the data object, runs refreshdata, which checks the button for any value
''' other than "0" or empty. A user toggle goes through CheckButton2_CheckedChanged, which writes
''' "1" or "0" back and raises checkchanged. Setting DmsDataControl does not load anything, so the
''' first load happens only if the data object is set before the address properties or raises
''' RefreshData later.
''' </summary>
Public Class DmsCheckButtonTablet
    Inherits DevExpress.XtraEditors.XtraUserControl
    Implements IDmsControl
    Private WithEvents m_DmsControl As clsDmsData
    Private m_DmsRecordName As String
    Private m_Amc As Integer
    Private m_Vmc As Integer
    Private m_Svmc As Integer
    ''' <summary>
    ''' When False, user toggles are undone by reloading from the data instead of being written
    ''' back.
    ''' </summary>
    Private _Enabled As Boolean = True

    Public Event checkchanged()

    Property RecordName() As String
        Get
            Return (m_DmsRecordName)
        End Get
        Set(ByVal Value As String)
            m_DmsRecordName = Value
            refreshdata()
        End Set
    End Property

    Property Amc() As Integer
        Get
            Return (m_Amc)
        End Get
        Set(ByVal Value As Integer)
            m_Amc = Value
            refreshdata()
        End Set
    End Property

    Property Vmc() As Integer
        Get
            Return (m_Vmc)
        End Get
        Set(ByVal Value As Integer)
            m_Vmc = Value
            refreshdata()
        End Set
    End Property

    Property Svmc() As Integer
        Get
            Return (m_Svmc)
        End Get
        Set(ByVal Value As Integer)
            m_Svmc = Value
            refreshdata()
        End Set
    End Property

    ''' <summary>
    ''' A Nothing value is ignored, so the data object can be replaced but not cleared, and setting
    ''' it does not reload the check state.
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return (m_DmsControl)
        End Get

        Set(ByVal Value As clsDmsData)
            ' Stores the value.
            If Not IsNothing(Value) Then
                m_DmsControl = Value
            End If
        End Set
    End Property

    Public Property enabled() As Boolean
        Get
            Return _Enabled
        End Get
        Set(ByVal value As Boolean)
            _Enabled = value
            CheckButton2.Enabled = True
        End Set
    End Property
    Private Sub m_DmsControl_RefreshData() Handles m_DmsControl.RefreshData
        refreshdata()
    End Sub

    Property Caption() As String
        Get
            Return (CheckButton2.Text)
        End Get
        Set(ByVal Value As String)
            CheckButton2.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting Checked fires CheckedChanged, so a change made here writes to the bound field just
    ''' like a user click.
    ''' </summary>
    Property Checked() As Boolean
        Get
            Return (CheckButton2.Checked)
        End Get
        Set(ByVal Value As Boolean)
            CheckButton2.Checked = Value
        End Set
    End Property

    ''' <summary>
    ''' For example "2" or "Y" checks the button, while "0" or "" unchecks it; any exception is
    ''' swallowed and the button keeps its previous state.
    ''' </summary>
    Private Sub refreshdata()
        Try
            If IsNothing(m_DmsControl) Or IsNothing(m_DmsRecordName) Or IsNothing(m_Amc) Then Exit Sub

            If m_DmsControl.Data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) <> "0" And m_DmsControl.Data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) <> "" Then
                CheckButton2.Checked = True
            Else
                CheckButton2.Checked = False
            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Reloads also land here when they change the state, so unchecking on reload writes "0" over
    ''' an empty field, and every change raises checkchanged.
    ''' </summary>
    Private Sub CheckButton2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckButton2.CheckedChanged
        If _Enabled = False Then
            refreshdata()
            Exit Sub
        End If
        If CheckButton2.Checked = True Then
            ' A nonzero value already stored, such as "2", is kept rather than replaced by "1".
            If IsNothing(m_DmsControl.Data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)) Or m_DmsControl.Data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = "0" Or m_DmsControl.Data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = "" Then
                m_DmsControl.Data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = "1"
            End If
        Else
            m_DmsControl.Data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = "0"
        End If
        RaiseEvent checkchanged()
    End Sub
End Class
