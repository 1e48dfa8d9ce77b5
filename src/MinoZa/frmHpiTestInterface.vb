' Runs a vehicle-check test from a form: on load it fills a lookup with test registration numbers,
' and a button click runs one query for the selected registration. The query item is built from
' the "vrms" and "products" fields and sent through MinoZaV2. A temporary "hpitemp" record then
' carries the query number and registration to the WIN.HPI.V2.DATA program. That program's reply
' becomes the "HpiCheck" record, and one attribute of it is shown in TextBox1.
Imports TalvoTia
Imports DorleVo
Imports PrideRel
Imports System.Web
Imports System.Web.Services
Public Class frmHpiTestInterface
    Inherits TalvoTia.frmDmsBase
    Private _hpiCheck As MINOZACheck = Nothing
    Private _vrmList As List(Of String) = Nothing
    Private _custNo As String = "CUSTOMER_NUMBER"
    Private _usercode As String = "USER_CODE"
    Private _userpass As String = "PASSWORD"
    Private Sub frmHpiTestInterface_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        GetTestVrms()
    End Sub
    Private Sub GetTestVrms()
        Try
            Dim csvString As String = String.Empty
            _vrmList = MINOZACheck.TestVrmList()
            ' The list is joined with commas and then split again, so {"AB1","CD2"} becomes
            ' "AB1,CD2" and then a two-item array for the lookup.
            For Each vrm As String In _vrmList
                If csvString <> "" Then
                    csvString &= ","
                End If
                csvString &= vrm
            Next
            DmsLookup1.Value = csvString.Split(",")
            DmsLookup1.Description = DmsLookup1.Value
        Catch ex As Exception
            ' If loading fails, the field holds an empty list rather than Nothing.
            _vrmList = New List(Of String)
            clsDmsData.DmsMsgbox(ex.Message, vbCritical, "Oops")
        End Try
    End Sub
    Private Sub btnVrm_Click(sender As System.Object, e As System.EventArgs) Handles btnVrm.Click
        ' The value is trimmed and uppercased, so " ab12 " becomes "AB12" and a blank entry
        ' becomes empty, which LookUp rejects.
        LookUp(dms.data("vrms", 1, 0, 0).Trim.ToUpper)
    End Sub
    Private Sub LookUp(ByVal VRM As String)
        Try
            If VRM <> String.Empty Then
                RunTest()
            Else
                clsDmsData.DmsMsgbox("Please select a Reg Number first", vbCritical, "Oops")
            End If
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, vbCritical, "Oops")
        End Try
    End Sub
    Private Sub RunTest()
        TextBox1.Text = "Running test..."
        Dim _hpi As New MinoZaV2
        Dim _item As MinoZaV2.HpiQueueItem = New MinoZaV2.HpiQueueItem()
        _item.RegNumber = dms.data("vrms", 1, 1, 0)
        _item.Condition = dms.data("products", 3, 0, 0)
        _item.Device = dms.data("products", 5, 0, 0)
        ' The number is taken before the query and reused below as the key written into "hpitemp".
        _item.HPINumber = _hpi.GetNextHpiNumber()
        _item.Mileage = dms.data("products", 2, 0, 0)
        _item.Mode = _hpi.Mode
        _item.Product = dms.data("products", 1, 0, 0)
        _item.VIN = dms.data("products", 6, 0, 0)
        _item.Xml = chkXml.Checked
        Dim _result As Object = String.Empty
        Try
            ' A non-String result makes DirectCast throw, and the catch below reports it.
            _result = DirectCast(_hpi.HpiQuery(_item, MinoZaV2.ReturnType.String), String)
            ' "hpitemp" must hold the number and registration before CallProg reads it.
            dms.CreateRecordOnly("hpitemp")
            dms.set_data("hpitemp", 1, 0, 0, _item.HPINumber)
            dms.set_data("hpitemp", 2, 0, 0, _item.RegNumber)
            dms.CreateRecordOnly("HpiCheck")
            dms.set_record("HpiCheck", dms.CallProg("WIN.HPI.V2.DATA", dms.get_record("hpitemp")))
            Dim am() As String = dms.get_record("HpiCheck").StringVal.Split(clsDmsData.AM)
            ' am(49) is the 50th attribute of the returned record. A shorter record throws here,
            ' and the error is shown in the box.
            TextBox1.Text = am(49)
        Catch ex As Exception
            TextBox1.Text = "Test failed: " & ex.Message
        End Try

    End Sub
End Class
