' Lists one recipient collection of Email in a list box and deletes addresses from that collection
' in place. The List property picks To or CC from _useCC. FillList rebuilds the box from List on
' load and after each removal, so row numbers always match collection positions. SetAsTo or
' SetAsCC must be called before the form loads, because nothing refills the box when the choice
' changes later.
Imports System.Net.Mail

''' <summary>
''' Shows the To or the CC recipients of Email (SetAsTo / SetAsCC) and removes the ones the user
''' deletes; the caller reads the changed message back from Email.
''' </summary>
Public Class frmEmailListEdit

    Public Property Email As DmsEmail

    ''' <summary>
    ''' When neither SetAsTo nor SetAsCC is called, the form edits the To list.
    ''' </summary>
    Private _useCC As Boolean = False

    Public Sub SetAsTo()
        _useCC = False
        Me.Text = "To"
    End Sub

    Public Sub SetAsCC()
        _useCC = True
        Me.Text = "CC"
    End Sub

    Private ReadOnly Property List As MailAddressCollection
        Get
            If _useCC Then Return Email.CC
            Return Email.To
        End Get
    End Property

    Private Sub frmEmailListEdit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        FillList()
    End Sub

    Private Sub FillList()
        Try
            lstAddresses.Items.Clear()
            If Email Is Nothing Then Exit Sub
            For Each a As MailAddress In List
                ' Each row is the display name followed directly by the address in angle brackets,
                ' with no space between them; an address without a display name shows only as
                ' <address>.
                lstAddresses.Items.Add(a.DisplayName & "<" & a.Address & ">")
            Next
        Catch ex As Exception
            LogError("frmEmailListEdit_FillList - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRemove.Click
        Try
            If Email Is Nothing OrElse lstAddresses.SelectedIndex < 0 Then Exit Sub
            ' The list box index can be used as the collection index because FillList adds one row
            ' per address, in collection order.
            List.RemoveAt(lstAddresses.SelectedIndex)
            FillList()
        Catch ex As Exception
            LogError("frmEmailListEdit_btnRemove_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
