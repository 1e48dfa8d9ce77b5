' A dialog that creates a "Nominal" record through dms and exposes that record's fields 1 to 4 as
' string properties, which callers can set before showing the form and read back after it closes.
Imports DorleVo


Public Class frmSlNominal

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' The record is created here so that every property below has a Nominal record to read or
        ' write.
        dms.createrecord("Nominal", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.Par)

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' OK is refused while field 1 or field 2 is empty, and the form then stays open, while
        ' fields 3 and 4 may be empty.
        If dms.data("Nominal", 1, 0, 0) = "" Or dms.data("Nominal", 2, 0, 0) = "" Then
        Else
            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        ' This button closes with Cancel whatever the fields hold.
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Property nominalcode() As String
        Get
            Return dms.data("Nominal", 1, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.data("Nominal", 1, 0, 0) = Value
        End Set
    End Property
    Property NominalValue() As String
        Get
            ' Unlike the other fields, field 2 is read and written through datamr2, while the OK
            ' check reads it through data.
            Return dms.datamr2("Nominal", 2, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.datamr2("Nominal", 2, 0, 0) = Value
        End Set
    End Property
    Property NominalQty() As String
        Get
            Return dms.data("Nominal", 3, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.data("Nominal", 3, 0, 0) = Value
        End Set
    End Property
    Property NominalText() As String
        Get
            Return dms.data("Nominal", 4, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.data("Nominal", 4, 0, 0) = Value
        End Set
    End Property

End Class
