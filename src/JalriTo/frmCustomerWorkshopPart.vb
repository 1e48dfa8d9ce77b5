' Edits one line of a caller's parts profile: the constructor stores the array as the
' "PartsProfile" record and gives both text boxes the line number, Remove deletes that line's
' entries, and the caller reads the record back through PartsProfile.
Imports TalvoTia
Imports DorleVo
Public Class frmCustomerWorkshopPart
    Inherits TalvoTia.frmDmsBase
    Sub New(ByVal PartsProfile As PrideRel.DynamicArray, ByVal LineNo As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("PartsProfile")
        ' CreateRecordOnly runs first so the record exists before the array is assigned to it.
        dms.record("PartsProfile") = PartsProfile
        Me.DmsTextBox1.Svmc = LineNo
        Me.DmsTextBox2.Svmc = LineNo


    End Sub
    

    Private Sub frmCustomerWorkshopPart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnupdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnupdate.Click
        Try
            ' Update makes no change of its own here and only closes the form.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerWorkshopPart.btnupdate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    ReadOnly Property PartsProfile() As PrideRel.DynamicArray
        Get
            ' Returns the record, so removals made by btnRemove show here after the form closes.
            Return dms.Record("PartsProfile")
        End Get
    End Property

    Private Sub btnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemove.Click
        Try

            ' Both deletes use the line number the constructor stored in DmsTextBox1.
            dms.Delete("PartsProfile", 27, 1, Me.DmsTextBox1.Svmc)
            dms.Delete("PartsProfile", 28, 1, Me.DmsTextBox1.Svmc)

            Me.Close()


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerWorkshopPart.btnRemove_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
End Class
