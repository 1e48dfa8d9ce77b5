Imports System.ComponentModel

''' <summary>
''' Check box bound to one field, addressed by RecordName, Amc, Vmc and Svmc, like the other data
''' controls: it shows the field from the form's clsDmsData, checking it stores "1" and
''' unchecking it stores "0".
''' </summary>
Public Class DmsCheckBox
    Inherits DevExpress.XtraEditors.CheckEdit
    Implements IDmsControl

    Private WithEvents m_DmsControl As clsDmsData
    Private m_DmsRecordName As String
    Private m_Amc As Integer
    Private m_Vmc As Integer
    Private m_Svmc As Integer
    Private _Refreshing As Boolean

    ''' <summary>Raised after a click has been written to the field.</summary>
    Public Event CheckChanged()

    Property RecordName() As String
        Get
            Return m_DmsRecordName
        End Get
        Set(ByVal Value As String)
            m_DmsRecordName = Value
            refreshdata()
        End Set
    End Property

    Property Amc() As Integer
        Get
            Return m_Amc
        End Get
        Set(ByVal Value As Integer)
            m_Amc = Value
            refreshdata()
        End Set
    End Property

    Property Vmc() As Integer
        Get
            Return m_Vmc
        End Get
        Set(ByVal Value As Integer)
            m_Vmc = Value
            refreshdata()
        End Set
    End Property

    Property Svmc() As Integer
        Get
            Return m_Svmc
        End Get
        Set(ByVal Value As Integer)
            m_Svmc = Value
            refreshdata()
        End Set
    End Property

    <Browsable(False)>
    Public Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            Return m_DmsControl
        End Get
        Set(ByVal Value As clsDmsData)
            If Not IsNothing(Value) Then
                m_DmsControl = Value
                SetDmsData()
            End If
        End Set
    End Property

    ''' <summary>Runs when the data control is handed over: shows the bound field.</summary>
    Protected Overridable Sub SetDmsData()
        refreshdata()
    End Sub

    Property Caption() As String
        Get
            Return Properties.Caption
        End Get
        Set(ByVal Value As String)
            Properties.Caption = Value
        End Set
    End Property

    ' Layout settings the designer files carry from the plain check box this control once was.
    Public Property CheckAlign As ContentAlignment = ContentAlignment.MiddleLeft
    ' Object: most designer files write FlatStyle as the text "Flat".
    Public Property FlatStyle As Object = System.Windows.Forms.FlatStyle.Standard
    Public Property TextAlign As ContentAlignment = ContentAlignment.MiddleLeft
    Public Property TextImageRelation As TextImageRelation = TextImageRelation.Overlay
    Public Property UseVisualStyleBackColor As Boolean

    Private Sub m_DmsControl_RefreshData(ByVal RecordName As String) Handles m_DmsControl.RefreshData
        If RecordName = "" OrElse RecordName = m_DmsRecordName Then refreshdata()
    End Sub

    Private Sub refreshdata()
        Try
            If IsNothing(m_DmsControl) OrElse IsNothing(m_DmsRecordName) Then Exit Sub
            Dim value As String = m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)
            _Refreshing = True
            ' Any value other than "0" or "" shows as checked.
            Me.Checked = (value <> "0" And value <> "")
        Catch
        Finally
            _Refreshing = False
        End Try
    End Sub

    Private Sub DmsCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles Me.CheckedChanged
        If _Refreshing OrElse IsNothing(m_DmsControl) OrElse IsNothing(m_DmsRecordName) Then Exit Sub
        If Me.Checked Then
            ' A non-zero value already stored is kept as it is.
            Dim value As String = m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc)
            If value = "0" Or value = "" Then m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = "1"
        Else
            m_DmsControl.data(m_DmsRecordName, m_Amc, m_Vmc, m_Svmc) = "0"
        End If
        RaiseEvent CheckChanged()
    End Sub

End Class
