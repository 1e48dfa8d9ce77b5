Imports DorleVo.DmsTextBox.DataType

Public Class frmDmsProjectActivity
    Public Sub New(ByVal CustomerId As String)

        ' This call is required by the designer.
        InitializeComponent()

        dms.CreateRecordOnly("Activity")
        dms.data("Activity", 1, 0, 0) = CustomerId

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ByVal CustomerId As String, ByVal ActivityNo As String, ByVal description As String, ByVal ActivityDate As String)

        ' This call is required by the designer.
        InitializeComponent()

        dms.CreateRecordOnly("Activity")
        dms.data("Activity", 1, 0, 0) = CustomerId
        dms.data("Activity", 2, 0, 0) = ActivityNo
        ' Fields 3 and 4 match the Amc values of the description and date boxes.
        dms.data("Activity", 3, 0, 0) = description
        dms.dataDate("Activity", 4, 0, 0) = ActivityDate

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' Close runs only when CallProg returns without an error, so a failed update leaves
            ' the window open with its entries.
            dms.CallProg("WIN.DMS.PROJECTS.ACTIVITY.UPDATE", dms.record("Activity"))
            Me.Close()
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical, Me.Text)

        End Try
    End Sub
End Class
