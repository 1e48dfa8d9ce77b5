''' <summary>
''' Renews an asset's RFL: on load it stores the asset number in the "data" record and fetches the
''' asset through WIN.ASSETS.GET. Populate then fills data fields 2 to 5 from that asset, and the
''' first button posts the data record to WIN.ASSETS.POST.RFL. The form closes only if the post
''' succeeds.
''' </summary>
Public Class frmDmsAssetsPostRfl

    Public AssetNo As String = String.Empty
    Public VehNo As String

#Region "Form Events"

    Private Sub frmDmsAssetsPostRfl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Populate sends the whole "data" record to WIN.ASSETS.GET, so the asset number must be in
        ' field 1 first.
        dms.set_data("data", 1, 0, 0, AssetNo)
        Populate()
    End Sub

#End Region

#Region "Routines"

    Private Sub Populate()

        If Not dms.RecordExists("asset") Then
            dms.CreateRecordOnly("asset")
        End If

        'Set the asset record 
        dms.set_record("asset", dms.CallProg("WIN.ASSETS.GET", dms.get_record("data")))

        ' The blank field 14 defaults to today, because CDbl on an empty string would throw below.
        If dms.get_data("asset", 14, 0, 0) = "" Then
            dms.set_data("asset", 14, 0, 0, DorleVo.clsDmsData.[Date]())
        End If

        dms.set_data("data", 2, 0, 0, dms.get_data("asset", 15, 0, 0))
        dms.set_data("data", 3, 0, 0, CDbl(dms.get_data("asset", 14, 0, 0)) + 1)
        DateSerial(dms.get_dataDate("asset", 14, 0, 0).Split("/")(2), dms.get_dataDate("asset", 14, 0, 0).Split("/")(1), 0)
        ' Expiry is the last day of the month before the start month in the following year, since
        ' day 0 of month 3 gives the last day of month 2. It is stored as a day count from 31 Dec
        ' 1967, like field 14.
        Dim startDate As Date = DateSerial(1967, 12, 31).AddDays(CDbl(dms.get_data("asset", 14, 0, 0)) + 1)
        ' For example, a start in April 1968 gives an expiry of 31 March 1969.
        dms.set_data("data", 4, 0, 0, DateSerial(startDate.Year + 1, startDate.Month, 0).Subtract(DateSerial(1967, 12, 31)).TotalDays)
        dms.set_data("data", 5, 0, 0, dms.get_data("asset", 128, 1, 0))
        dms.RefreshControls()

    End Sub

#End Region

#Region "Button Events"

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        ' If any of the four fields is blank, nothing is posted.
        If dms.get_data("Data", 2, 0, 0) = "" Or _
            dms.get_data("Data", 3, 0, 0) = "" Or _
            dms.get_data("Data", 4, 0, 0) = "" Or _
            dms.get_data("Data", 5, 0, 0) = "" _
            Then
            DorleVo.clsDmsData.DmsMsgbox("All Fields must be filled in!", vbExclamation, "Renew RFL")
            Exit Sub
        End If

        ' The staff number goes into field 6 so the post carries who made it.
        dms.set_data("data", 6, 0, 0, dmsuser.StaffNo)
        dms.CreateRecordOnly("Result")
        dms.set_record("Result", dms.CallProg("WIN.ASSETS.POST.RFL", dms.get_record("data")))
        ' A "0" in field 1 marks failure and field 2 holds the message; the form stays open for
        ' correction.
        If dms.get_data("Result", 1, 0, 0) = "0" Then
            DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), vbExclamation, "Renew RFL")
            Exit Sub
        End If

        Me.Close()
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Me.Close()
    End Sub

#End Region

End Class
