''' <summary>
''' Dialog that keeps a technician record in dms under the key "Technician" and, on Add, copies
''' field 1 of the "Skill" record into that record's field 3 before closing. Callers read the result
''' through the Technician property, and Cancel closes without writing.
''' </summary>
Public Class frmTechniciansSkills

    Public Sub New(ByVal Technician As PrideRel.DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Creates the "Technician" slot so the passed record can be stored, edited and read back
        ' under that key.
        dms.CreateRecordOnly("Technician")
        dms.record("Technician") = Technician

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmTechniciansSkills_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansSkills.vb_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            ' If this write throws, Close is skipped, so the form stays open after the error is
            ' logged.
            dms.data("Technician", 3, -1, 0) = dms.data("Skill", 1, 0, 0)
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansSkills.vb_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property Technician As PrideRel.DynamicArray
        Get
            Return dms.record("Technician")
        End Get
    End Property
End Class
