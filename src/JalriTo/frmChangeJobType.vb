''' <summary>
''' Views and changes a vehicle's job type through the backend program WIN.CHANGE.JOB.TYPE, which is
''' called in two modes. On load, a request with mode 1 and the caller-set vehID fetches a record
''' that fills the title, five text boxes and the type list. OK sends mode 2 with the chosen type
''' and the staff number. vehID must be set before the form is shown.
''' </summary>
Public Class frmChangeJobType
    Public vehID As String
    Private Sub frmChangeJobType_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim DCount As Integer
        Dim count1 As Integer
        Dim MOTSER As Integer
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, vehID)
        dms.set_data("tmp", 2, 0, 0, CStr(1))
        dms.CreateRecordOnly("jobtype")
        dms.set_record("JobType", dms.CallProg("WIN.CHANGE.JOB.TYPE", dms.get_record("tmp")))
        Me.Text = "Change Job Type for: " & dms.get_data("JobType", 1, 0, 0) & "(" & dms.get_data("JobType", 2, 0, 0) & ")"
        TextSer.Text = dms.get_data("JobType", 3, 0, 0)
        TextMOT.Text = dms.get_data("JobType", 4, 0, 0)
        TextVHC.Text = dms.get_data("JobType", 5, 0, 0)
        TextPMI.Text = dms.get_data("JobType", 6, 0, 0)
        TextVOSA.Text = dms.get_data("JobType", 7, 0, 0)
        ' Field 8 holds the available job types, one value per entry, and DCount is their number.
        DCount = dms.get_Dcount("JobType", 8, 0)
        MOTSER = 0
        For count1 = 1 To DCount
            Combotype.Items.Add(dms.get_data("JobType", 8, count1, 0))
            If dms.get_data("JobType", 8, count1, 0) = "MOT" Then
                MOTSER = MOTSER + 1
            End If
            If dms.get_data("JobType", 8, count1, 0) = "SERVICE" Then
                MOTSER = MOTSER + 1
            End If
            ' MOTSER counts MOT and SERVICE entries, so for the list MOT, PMI, SERVICE the
            ' combined option is added after the third entry; Contains keeps it from being added
            ' twice.
            If MOTSER = 2 AndAlso Not Combotype.Items.Contains("SERVICE/MOT") Then
                Combotype.Items.Add("SERVICE/MOT")
            End If
        Next
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, vehID)
        dms.set_data("tmp", 2, 0, 0, CStr(2))
        dms.set_data("tmp", 3, 0, 0, CStr(Combotype.SelectedItem))
        dms.set_data("tmp", 4, 0, 0, dmsuser.StaffNo)
        ' The reply is not read, and the form closes whatever the outcome.
        dms.CallProg("WIN.CHANGE.JOB.TYPE", dms.get_record("tmp"))
        Me.Close()
    End Sub
End Class
