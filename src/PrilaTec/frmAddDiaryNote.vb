' Shows a diary note in a dialog. The constructor loads the record for the given ID into the
' "Notes" slot in view mode. The confirm button writes that record back and closes, and the other
' button closes without writing.
Imports DorleVo
Public Class FrmAddDiaryNote

    Dim ID23 As String


    Public Sub New(ByVal ID As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' ID23 must be set before LoadData, which reads it to choose the record.
        ID23 = ID
        ' Add any initialization after the InitializeComponent() call.
        LoadData()
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Location = New Point(Me.Location.X + 40, Me.Location.Y)
    End Sub

    Private Sub LoadData()

        dms.createrecord("Notes", "WORKS.DIARY", ID23, clsDmsData.ReadAction.View)
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Me.Close()
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        ' Writes the "Notes" record loaded by LoadData before closing.
        dms.WriteRecord("Notes")
        Me.Close()
    End Sub
End Class
