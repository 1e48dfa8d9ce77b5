' Shows the cleared transactions from a caller's table and closes as soon as a row is picked. The
' caller then reads Link and Date, which stay Nothing if the form closes without a selection.
Imports System
Imports DorleVo
Imports TalvoTia
Imports Extensions
Imports Navigator.Core.Common

Public Class frmLinkTransaction
    Inherits TalvoTia.frmDmsBase

    Dim _dv As DataView

#Region " Windows Form Designer generated code "

    Public Sub New(ByVal dv As DataView)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        _dv = New DataView(dv.Table)

    End Sub

    Private Sub frmLinkTransaction_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Me.DmsReport1.DataSource = Nothing
            Me.DmsReport1.DataSource = _dv
            Me.DmsReport1.DataMember = "Data"
            _dv.RowFilter = "[Date Cleared]<>''"

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmLinkTransaction_Load() - Error: " & ex.Message, Nothing)
        End Try

    End Sub

#Region "Properties"

    Private _Link As String
    Public ReadOnly Property Link() As String
        Get
            Return Me._Link
        End Get
    End Property

    Private _Date As String
    Public ReadOnly Property [Date]() As String
        Get
            Return Me._Date
        End Get
    End Property

#End Region

#End Region

    ''' <summary>
    ''' Link comes from column 0 and Date from column 2 of the chosen row, taken before the form
    ''' closes.
    ''' </summary>
    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Me._Link = DmsReport1.Item(RowNo, 0)
        Me._Date = DmsReport1.Item(RowNo, 2)
        Me.Close()
    End Sub
End Class
