' Edits one charge line of a hire record that is passed in as a dynamic array and read back
' through HireRecord after the form closes. The constructor stores the record under "Hire" and
' sets each text box's Vmc to the line number. On load, blank values in fields 43 and 42 are
' filled in. After a quantity or price edit, a value is copied into field 63 at a position chosen
' from the line's description. Delete clears fields 41 to 45 at this line.
Imports DorleVo.clsDmsData
Imports PrideRel

Public Class frmHireUpdateChargeLine
    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' Value position of this charge line; every field access below uses it.
    ''' </summary>
    Private _LineNo As Integer
    Sub New(ByVal HireRecord As DynamicArray, ByVal LineNo As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _LineNo = LineNo
        dms.CreateRecordOnly("Hire")
        dms.record("Hire") = HireRecord
        txtDescription.Vmc = _LineNo
        txtPrice.Vmc = _LineNo
        txtQty.Vmc = _LineNo

    End Sub

    Private Sub frmHireUpdateChargeLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When subvalue 2 of field 43 is blank, it is seeded from subvalue 1, and subvalue 2 of
        ' field 42 defaults to "0".
        If dms.data("Hire", 43, _LineNo, 2) = "" Then
            dms.datanumeric("Hire", 43, _LineNo, 2) = dms.datanumeric("Hire", 43, _LineNo, 1)
            If dms.data("Hire", 42, _LineNo, 2) = "" Then
                dms.data("Hire", 42, _LineNo, 2) = "0"
            End If

        End If

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Me.Close()

    End Sub
    Public ReadOnly Property HireRecord() As DynamicArray
        Get
            Return dms.record("Hire")
        End Get
    End Property

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If DmsMsgbox("Delete Charge Line?", MsgBoxStyle.YesNo, "Delete Line") <> MsgBoxResult.No Then
            dms.NoEvents = True
            Dim i As Integer
            For i = 41 To 45
                dms.Delete("Hire", i, _LineNo, 0)
            Next
            dms.NoEvents = False
            Me.Close()
        End If

    End Sub

    Private Sub txtQty_DmsUpdated() Handles txtQty.DmsUpdated
        ' Subvalue 1 of the quantity field is copied into subvalue 3.
        dms.data("Hire", 42, _LineNo, 3) = dms.data("Hire", 42, _LineNo, 1)
        Dim k As Integer = 0
        Dim Description As String = dms.data("Hire", 41, _LineNo, 0)
        ' Checks run in order, so the last matching phrase wins: "Weekly Hire CDW" gives 20. If
        ' nothing matches, k stays 0 and field 63 is left unchanged.
        If Description.IndexOf("Monthly Hire", 0) <> -1 Then k = 22
        If Description.IndexOf("Weekly Hire", 0) <> -1 Then k = 16
        If Description.IndexOf("Daily Hire", 0) <> -1 Then k = 17
        If Description.IndexOf("Extra Days Hire", 0) <> -1 Then k = 18
        If Description.IndexOf("Hourly Hire", 0) <> -1 Then k = 19
        If Description.IndexOf("CDW", 0) <> -1 Then k = 20
        If Description.IndexOf("Collision Damage Waiver", 0) <> -1 Then k = 20
        If k > 0 Then dms.data("Hire", 63, k, 0) = dms.data("Hire", 42, _LineNo, 1)

    End Sub

    Private Sub txtPrice_DmsUpdated() Handles txtPrice.DmsUpdated
        Dim k As Integer = 0
        Dim Description As String = dms.data("Hire", 41, _LineNo, 0)
        If Description.IndexOf("Monthly Hire", 0) <> -1 Then k = 8
        If Description.IndexOf("Weekly Hire", 0) <> -1 Then k = 3
        If Description.IndexOf("Daily Hire", 0) <> -1 Then k = 2
        If Description.IndexOf("Extra Days Hire", 0) <> -1 Then k = 4
        If Description.IndexOf("Hourly Hire", 0) <> -1 Then
            ' Hourly hire uses position 1 when fields 1 and 3 are equal, otherwise 7.
            If dms.data("Hire", 1, 0, 0) = dms.data("Hire", 3, 0, 0) Then
                k = 1
            Else
                k = 7
            End If

        End If
        If Description.IndexOf("CDW", 0) <> -1 Then k = 21
        If Description.IndexOf("Collision Damage Waiver", 0) <> -1 Then k = 21
        If k > 0 Then dms.data("Hire", 63, k, 0) = dms.data("Hire", 43, _LineNo, 2)
    End Sub

End Class
