' A combo box that carries a clsDmsData record address (RecordName, Amc, Vmc, Svmc) and a data
' object like the other Dms controls, but setting these loads nothing, and it reads or writes no
' field itself. The constructor gives it blue text and the drop-down list style, so only list
' entries can be picked.
Imports System.ComponentModel

Public Class DmsComboBox
    Inherits ComboBox
    Implements IDmsControl
    Private m_DmsRecordName As String
    Private m_Amc As Integer
    Private m_Vmc As Integer
    Private m_Svmc As Integer
    Dim m_Items() As ListItem
    Private WithEvents m_DmsControl As clsDmsData

    ''' <summary>
    ''' Pairs a shown description with the data string that goes with it.
    ''' </summary>
    Structure ListItem
        Dim Description As String
        Dim Data As String
    End Structure

    Public Sub New()
        MyBase.New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call
        Me.ForeColor = Color.Blue
        ' Default to STYLE_LISTBOX
        Me.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub

    Property RecordName() As String
        Get
            Return (m_DmsRecordName)
        End Get
        Set(ByVal Value As String)
            m_DmsRecordName = Value
        End Set
    End Property

    Property Amc() As Integer
        Get
            Return (m_Amc)
        End Get
        Set(ByVal Value As Integer)
            m_Amc = Value
        End Set
    End Property

    Property Vmc() As Integer
        Get
            Return (m_Vmc)
        End Get
        Set(ByVal Value As Integer)
            m_Vmc = Value
        End Set
    End Property

    Property Svmc() As Integer
        Get
            Return (m_Svmc)
        End Get
        Set(ByVal Value As Integer)
            m_Svmc = Value
        End Set
    End Property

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

    ''' <summary>
    ''' VB names ignore case, so this hides the base Refresh; calling through MyBase reaches the
    ''' base repaint instead of recursing into itself, and no data is reloaded.
    ''' </summary>
    Public Sub refresh()
        MyBase.Refresh()
    End Sub
End Class
