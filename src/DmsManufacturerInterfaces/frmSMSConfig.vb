' Reads the SMS.CONFIG record from PARAMETERS into the "SmsConfig" buffer, shows fields 1 and 2 in
' two text boxes, and lists top-up history from fields 4 to 6 in a grid. After each text box
' update, a negative value is reset to zero. The buffer is saved by the Close button.
Imports DorleVo

Public Class frmSMSConfig

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmSMSConfig_Load(sender As Object, e As EventArgs) Handles Me.Load
        dms.createrecord("SmsConfig", "PARAMETERS", "SMS.CONFIG", clsDmsData.ReadAction.Normal)
        DmsTextBox1.Text = dms.get_data("SmsConfig", 1, 0, 0)
        DmsTextBox2.Text = dms.get_data("SmsConfig", 2, 0, 0)
        PopulateReport()
    End Sub

    Private Sub PopulateReport()
        Dim dtTopUp As DataTable = New DataTable("TopUp History")
        dtTopUp.Columns.Add("Date", GetType(Date))
        dtTopUp.Columns.Add("Time", GetType(String))
        dtTopUp.Columns.Add("Amount", GetType(Integer))


        ' The row count comes from field 6, and fields 4 and 5 are read at the same index. With 3
        ' amounts you get rows 1 to 3, and with none the grid is empty.
        For intI As Integer = 1 To dms.Dcount("SmsConfig", 6, 0)
            dtTopUp.Rows.Add(dms.DateOConv(dms.get_data("SmsConfig", 4, intI, 0)), dms.Oconv(dms.get_data("SmsConfig", 5, intI, 0), "MT"), dms.get_data("SmsConfig", 6, intI, 0))
        Next

        Dim dView As DataView = New DataView(dtTopUp)
        TopUpReport.DataSource = dView

    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        ' Closing the form any other way skips this write, so edits are not saved.
        dms.WriteRecord("SmsConfig")
        Me.Close()
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        ' A value of -5 is stored as 0.
        If dms.get_data("SmsConfig", 1, 0, 0) < 0 Then
            dms.set_data("SmsConfig", 1, 0, 0, 0)
        End If
    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        If dms.get_data("SmsConfig", 2, 0, 0) < 0 Then
            dms.set_data("SmsConfig", 2, 0, 0, 0)
        End If
    End Sub
End Class
