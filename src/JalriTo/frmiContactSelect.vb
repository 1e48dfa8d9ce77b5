''' <summary>
''' Shows the message list of the iContact object passed to the constructor in a two-column table
''' and lets the user pick one. Loading the form fills the table; selecting a row stores that row's
''' id in MessageId, sets DialogResult to OK and closes the form, so callers should read MessageId
''' after an OK result. Errors are only logged through WriteDiagnostics.
''' </summary>
Public Class frmiContactSelect : Inherits TalvoTia.frmDmsBase
    Dim _icontact As iContact

    Public Sub New(ByVal icontact As iContact)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        _icontact = icontact
    End Sub

#Region " custom code"

#End Region

    Private Sub frmiContactDesign_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        populate()
    End Sub

    ''' <summary>
    ''' Stays Nothing until a row is selected.
    ''' </summary>
    Dim _messageId As String

    Public ReadOnly Property MessageId() As String
        Get
            Return _messageId
        End Get
    End Property

    Private Sub populate()
        Try
            Dim messageList() As iContact.message = _icontact.returnMessageList()

            With DmsTable1
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "#"
                ' Column 1 holds the message id but has zero width, so it is hidden yet still
                ' readable when a row is selected.
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Description"
                .ColWidth(2) = 100
                .resizeTable()

                For Each item As iContact.message In messageList
                    .AddRow(New String() {item.MessageId, item.Description}, False, False)
                Next
            End With
        Catch ex As Exception
            ' Only logged, so the form still opens, possibly with an empty or partly filled table.
            WriteDiagnostics("JalriTo.frmiContactSelect.populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            ' Takes the id from the hidden first column of the chosen row.
            _messageId = DmsTable1.data(RowNo, 1, 1)
            DialogResult = Windows.Forms.DialogResult.OK
            Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmiContactSelect.DmsTable1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub


End Class
