''' <summary>
''' Dialog that builds a "Labour" record for a job and, when Add is clicked, sends it to
''' WIN.BODYSHOP.LABOUR.LINE.ADD. It keeps field 18 of the reply for the caller, who reads
''' TotalLabour after a DialogResult of OK.
''' </summary>
Public Class frmBodyshopLabourLine
    Inherits TalvoTia.frmDmsBase

    Private _totalLabour As String
    Public Sub New(ByVal jobNo As String, Optional WholeLin As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Labour")
        dms.set_data("Labour", 6, 0, 0, jobNo)

        If WholeLin <> "" Then

            ' WholeLin needs at least six comma-separated fields, and fields 0 and 2 to 5 must be
            ' numeric for CDbl.
            Dim arrayOfValue As String() = WholeLin.Split(","c)
            dms.set_data("Labour", 8, 0, 0, CStr(CDbl(arrayOfValue(0)) + 1))
            dms.set_data("Labour", 1, 0, 0, arrayOfValue(1))

            ' Scaled by 100, so "12.5" is stored as "1250".
            dms.set_data("Labour", 2, 0, 0, CStr(CDbl(arrayOfValue(2)) * 100))
            dms.set_data("Labour", 3, 0, 0, CStr(CDbl(arrayOfValue(3)) * 100))
            dms.set_data("Labour", 4, 0, 0, CStr(CDbl(arrayOfValue(4)) * 100))
            dms.set_data("Labour", 5, 0, 0, CStr(CDbl(arrayOfValue(5)) * 100))

        End If
    End Sub
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click

        Me.Hide()
        dms.set_data("labour", 7, 0, 0, CStr(dmsUser.BranchNo))
        dms.CreateRecordOnly("tmp")
        ' The record returned by the call replaces "tmp", and the total is read from its field 18.
        dms.record("tmp") = dms.CallProg("WIN.BODYSHOP.LABOUR.LINE.ADD", dms.record("labour"))
        _totalLabour = dms.get_datamr2("tmp", 18, 0, 0)
        DialogResult = DialogResult.OK
        Me.Close()

    End Sub
    Public ReadOnly Property TotalLabour As String
        Get
            Return _totalLabour
        End Get
    End Property
End Class
