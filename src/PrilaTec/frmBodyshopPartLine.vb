' Builds a "Part" record for a job, either blank with quantity 1 or prefilled from a
' comma-separated line, and Add passes it to WIN.BODYSHOP.PART.LINE.ADD. Entering a part number
' fills description and price from WIN.PARTS.DETAILS.
Imports System.ComponentModel
Imports DorleVo
Imports TalvoTia

Public Class frmBodyshopPartLine
    Inherits TalvoTia.frmDmsBase

    Sub New(ByVal jobNo As String, Optional ByVal wholeLine As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Part")
        dms.data("Part", 5) = jobNo
        If wholeLine <> "" Then
            Dim lineData = wholeLine.Split(",")
            ' The new line number is one past the given one, so "3" becomes "4".
            dms.data("Part", 8) = CStr(CDbl(lineData(0)) + 1) 'Line Number
            dms.data("Part", 1) = lineData(1)                 'Part Number
            dms.data("Part", 2) = lineData(2)                 'Part Description
            dms.data("Part", 3) = lineData(3)                 'Quantity
            ' Price is kept in hundredths: "12.345" gives 1234.5, which Math.Round takes to even,
            ' giving "1234".
            dms.data("Part", 4) = CStr(Math.Round(CDbl(lineData(4)) * 100))  'Price
        Else
            dms.data("Part", 3) = "1"
        End If
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Hide()
        dms.CreateRecordOnly("tmp")
        dms.CallProg("WIN.BODYSHOP.PART.LINE.ADD", dms.record("Part"))
        ' OK is set only after the add program returns, letting callers tell Add from closing.
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub frmBodyshopPartLine_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        dms.CreateRecordOnly("tmp")
        dms.data("Part", 1) = dms.data("Part", 1).ToUpper
        dms.data("tmp", 1) = dms.data("Part", 1)
        dms.data("tmp", 3) = dmsuser.BranchNo
        dms.data("tmp", 4) = dmsuser.StaffNo
        dms.record("tmp") = dms.CallProg("WIN.PARTS.DETAILS", dms.record("tmp"))
        ' Reply fields 3 and 4 overwrite description and price, including values loaded from
        ' wholeLine.
        dms.data("Part", 2) = dms.data("tmp", 3)
        dms.data("Part", 4) = dms.data("tmp", 4)
    End Sub
End Class
