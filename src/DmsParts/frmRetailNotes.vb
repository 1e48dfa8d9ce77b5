' Form that stores the part record passed to its constructor under the "Part" key of dms and hands
' it back through PartRecord.
Imports PrideRel

Public Class frmRetailNotes
    Public Sub New(ByVal PartsRecord As DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Part")
        dms.record("Part") = PartsRecord

    End Sub
    Private Sub frmRetailNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public ReadOnly Property PartRecord() As DynamicArray
        Get
            ' Reads the same "Part" key that the constructor filled.
            Return dms.record("Part")

        End Get

    End Property
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Only closes the form and does not touch the record.
        Me.Close()
    End Sub
End Class
