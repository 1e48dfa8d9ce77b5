''' <summary>
''' Dialog that fills a grid with terminal data when shown and, when a row is selected, stores that
''' row's first cell and sets DialogResult to OK. The caller passes the data to the constructor,
''' shows the form, then reads SelectedTerminal.
''' </summary>
Public Class frmPaymentSenseChooseTerminal
    Private _terminalListData As Object = Nothing
    Dim _selectedTerminal As String = ""

    ''' <summary>
    ''' Constructor
    ''' </summary>
    ''' <param name="terminalListData"></param>
    Public Sub New(ByVal terminalListData As Object)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _terminalListData = terminalListData
    End Sub

    Public ReadOnly Property SelectedTerminal() As String
        Get
            ' Stays an empty string until a row is selected.
            SelectedTerminal = _selectedTerminal
        End Get
    End Property

    Private Sub FrmPaymentSenseChooseTerminal_Shown(sender As Object, e As EventArgs) _
        Handles Me.Shown
        Try
            With rptChooseTerminal
                ' The data must be a DataView; any exception here is swallowed, leaving the grid
                ' unfilled.
                .DataSource = CType(_terminalListData, DataView)
                .DataMember = "Data"
                .AutoWidthColumn()
                .Visible = True

            End With
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RptChooseTerminal_RowSelected(rowNo As Integer) Handles rptChooseTerminal.RowSelected
        Try
            ' Column 0 of the chosen row becomes the returned terminal.
            _selectedTerminal = rptChooseTerminal(rowNo, 0)

            DialogResult = DialogResult.OK
        Catch ex As Exception

        End Try
    End Sub
End Class
