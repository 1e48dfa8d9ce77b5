' Shows the current staff member's inbox or sent messages in a table and lets the user open, send
' or switch between them. The MessageBox field picks the box, and RefreshList sends it with the
' staff number to the server program WIN.MESSAGE.LIST.V2. The reply stays in the shared "tmp"
' record, where each attribute is one message whose values 1 to 6 fill the columns. Row selection
' later reads the mail id back from "tmp", so "tmp" must still hold the reply that built the
' table.
Imports DorleVo
Public Class frmViewMessages
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Sent as attribute 2 of the list request. Load and the mailshot button set Inbox;
    ''' BarButtonItem1 sets SentItems.
    ''' </summary>
    Private MessageBox As MessageType
    Enum MessageType
        Inbox = 1
        SentItems = 2
    End Enum

    Private Sub frmViewMessages_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            MessageBox = MessageType.Inbox
            Dim lst As New ActivityList
            ActivityList1.Date = DorleVo.clsDmsData.Date
            ActivityList1.staffno = dmsuser.StaffNo
            ActivityList1.Start()
            RefreshList()

        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmViewMessages.frmViewMessages_Load - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub RefreshList()
        Try

            ' The request is built in attributes 1 and 2 of "tmp", then replaced by the server's
            ' reply.
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dmsuser.StaffNo)
            dms.set_data("tmp", 2, 0, 0, MessageBox)
            dms.set_record("tmp", dms.CallProg("WIN.MESSAGE.LIST.V2", dms.get_record("tmp")))
            ' Sets the number of rows added. A count of zero leaves only the headers.
            Dim Count As Integer = dms.Dcount("tmp")
            With DmsTable1
                .Visible = False
                .ClearTable()
                .Cols = 6
                .ColHeaderDesc(1) = "#"
                ' A width of 0 hides the id column, but each row still carries the mail id.
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "To"
                .ColWidth(2) = 250
                .ColHeaderDesc(3) = "From"
                .ColWidth(3) = 150
                .ColHeaderDesc(4) = "Received"
                .ColWidth(4) = 50
                .ColHeaderDesc(5) = "Subject"
                .ColWidth(5) = 450
                .ColHeaderDesc(6) = "Unread"
                .ColWidth(6) = 0

                ' With Count = 3, attributes 1 to 3 become rows 1 to 3, each filled from values 1
                ' to 6.
                For j As Integer = 1 To Count
                    .AddRow(New String() {dms.get_data("tmp", j, 1), dms.get_data("tmp", j, 2), dms.get_data("tmp", j, 3), dms.get_data("tmp", j, 4), dms.get_data("tmp", j, 5), dms.get_data("tmp", j, 6)})
                Next
                .Visible = True
            End With

        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmViewMessages.RefreshList - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            Dim msg As New Message
            ' Reads attribute RowNo of "tmp", which assumes table row N still matches reply
            ' attribute N.
            Dim mailid As String = dms.get_data("tmp", RowNo, 1)
            msg.ViewMessage(mailid)
            ' Rebuilds the list and reloads "tmp" after the message has been viewed.
            RefreshList()

        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmViewMessages.DmsReport1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub btnReselect_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReselect.ItemClick
        Dim msg As New Message
        msg.SendMessage()
        RefreshList()
    End Sub

    Private Sub btnReselectMailshot_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReselectMailshot.ItemClick
        ' Returns to the inbox view.
        MessageBox = MessageType.Inbox
        RefreshList()
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        MessageBox = MessageType.SentItems
        RefreshList()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        Dim cust As New JalriTo.Customer
        cust.ViewCustomer()
    End Sub

    Private Sub btnClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()

    End Sub

    Private Sub frmViewMessages_Scroll(sender As System.Object, e As ScrollEventArgs) Handles Me.Scroll

    End Sub

    Private Sub frmViewMessages_Shown(sender As System.Object, e As System.EventArgs) Handles MyBase.Shown
        ' Shown runs RefreshList again after Load, so the list loads twice when the form opens.
        RefreshList()
    End Sub

End Class
