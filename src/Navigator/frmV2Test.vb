' A test form that ties buttons and grid events to the shared dms record store and to the
' DmsTable1 and NavReport1 grids. Records are created with CreateRecordOnly before their fields
' are written by position. They are later read back as StringVal to pass on.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DevExpress.XtraBars

Public Class frmV2Test

    Private Sub frmV2Test_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The table is cleared, then sized to three columns before headers 1 to 3 are named and
        ' one row is added.
        With DmsTable1
            .ClearTable()
            .Cols = 3

            .ColHeaderDesc(1) = "Column 1"
            .ColHeaderDesc(2) = "Column 2"
            .ColHeaderDesc(3) = "Column 3"
            .AddRow(New String() {"R1C1", "R1C2", "R1C3"}, False, False)

        End With
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        NavReport1.Splits(0).DisplayColumns(2).Width = 1200
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Dim hpi As MinoZa.Hpi

        ' The check runs only when field 1 of vrm holds a value, and that value is then used as
        ' the lookup key.
        If dms.data("vrm", 1, 0, 0) <> "" Then
            hpi = New MinoZa.Hpi
            hpi.DescriptiveCheck(dms.data("vrm", 1, 0, 0), False, True)
            dms.CreateRecordOnly("HpiVehicle")
            ' The stored record is built under tmp plus the machine name, for example tmpPC01.
            dms.record("HpiVehicle") = hpi.BuildCustomerRecord("tmp" & Environment.MachineName)
            dms.record("HpiVehicle").StringVal.Split(CChar(AM))
        End If

    End Sub


    Private Sub NavReport1_Load(sender As Object, e As EventArgs) Handles NavReport1.Load

    End Sub

    Private Sub NavReport1_RowSelected(RowNo As Integer) Handles NavReport1.RowSelected
        DmsMsgbox("this is a test", MsgBoxStyle.OkOnly, Nothing)
    End Sub

    Private Sub DmsButton3_Click(sender As Object, e As EventArgs) Handles DmsButton3.Click
        dms.CreateRecordOnly("testarray")

        ' The grid is sparse: positions (2,2), (2,3) and (3,3) stay unset.
        dms.data("testarray", 1, 1, 0) = "Anna"
        dms.data("testarray", 2, 1, 0) = "Bert"
        dms.data("testarray", 3, 1, 0) = "Carl"
        dms.data("testarray", 1, 2, 0) = "Dora"
        dms.data("testarray", 3, 2, 0) = "Emil"
        dms.data("testarray", 1, 3, 0) = "Fiona"
    End Sub

    Private Async Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        'POP THE REPORT!
        dms.CreateRecordOnly("args")
        dms.CreateRecordOnly("res")

        ' Only fields 2 and 6 are set before the whole record is copied into d as the call's
        ' argument.
        dms.data("args", 2, 0, 0) = dmsuser.BranchNo
        dms.data("args", 6, 0, 0) = "0"

        Dim d As New PrideRel.DynamicArray
        d.StringVal = dms.record("args").StringVal
        Await NavReport1.PopulateCallAsync("WIN.VEHICLE.REPORT.STOCK.ANALYSIS", d, False)
    End Sub
End Class
