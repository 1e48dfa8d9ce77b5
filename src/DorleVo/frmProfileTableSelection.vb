' Shows a lookup dialog for choosing a value from a named table, starting from the caller's
' current value. The constructor points DmsLookup1 at the given file and item, then stores the
' current value in a scratch record "tmptmp". The form closes as soon as the lookup reports a
' change. Afterwards the caller reads the value back through Data and the lookup's selected text
' through DataDescription.
Imports DorleVo.DMSLibrary
Public Class frmProfileTableSelection
    Inherits DorleVo.frmDmsBase

    Public Sub New(ByVal Description As String, ByVal TableName As String,
                    ByVal AllowCreate As Boolean, ByVal CurrentData As String,
                   ByVal FileName As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Me.Text = "Choose " + Description
        Label1.Text = "Description"

        DmsLookup1.LookupFileName = FileName
        DmsLookup1.LookupItemName = TableName
        DmsLookup1.AllowCreate = AllowCreate

        ' Creates the scratch record before its first field is written on the next line.
        dms.CreateRecordOnly("tmptmp")
        dms.data("tmptmp", 1, 0, 0) = CurrentData
    End Sub

    Private Sub frmProfileTableSelection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Public ReadOnly Property Data() As String
        Get
            Try

                ' On any exception this logs and returns Nothing, so callers must handle a Nothing
                ' result.
                Return dms.data("tmptmp", 1, 0, 0)

            Catch ex As Exception
                LogError("frmProfileTableSelection_Data - Error: " + ex.Message)
                Return Nothing
            End Try
        End Get
    End Property
    Public ReadOnly Property DataDescription() As String
        Get
            Try

                Return DmsLookup1.SelectedText
            Catch ex As Exception
                ' This uses the same log prefix as Data, so errors from the two properties look
                ' alike in the log.
                LogError("frmProfileTableSelection_Data - Error: " + ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' Closing on every lookup change means one selection ends the dialog.
            Me.Close()

        Catch ex As Exception
            LogError("frmProfileTableSelection_DmsLookup1_DmsChanged - Error: " + ex.Message)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
