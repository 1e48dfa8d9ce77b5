' Lets the user choose a model and returns its code and a one-line description. No state is held
' in the form itself: ModelCode and Description read the shared "Model" record, and Description
' reloads the "ModelDesc" record from MODEL.DATA on every access. The Add button closes the form
' with OK only once a model code is present.
Imports TalvoTia.frmDmsBase
Public Class frmAddModelToKit

    Private Sub frmAddModelToKit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public ReadOnly Property ModelCode() As String
        Get
            ' Reads the live "Model" record, so the value can change after the form closes if that
            ' record is reused.
            Return dms.get_data("Model", 1, 0, 0)
        End Get
    End Property

    Public ReadOnly Property Description() As String
        Get
            ' Reloading overwrites "ModelDesc" each time; keyed by the current model code.
            dms.createrecord("ModelDesc", "MODEL.DATA", dms.get_data("Model", 1, 0, 0), DorleVo.clsDmsData.ReadAction.Read)
            ' Empty fields still get their separator, so fields "A" then seven blanks yield "A"
            ' plus seven spaces.
            Return dms.get_data("ModelDesc", 1, 0, 0) & " " & _
                    dms.get_data("ModelDesc", 2, 0, 0) & " " & _
                    dms.get_data("ModelDesc", 3, 0, 0) & " " & _
                    dms.get_data("ModelDesc", 4, 0, 0) & " " & _
                    dms.get_data("ModelDesc", 5, 0, 0) & " " & _
                    dms.get_data("ModelDesc", 6, 0, 0) & " " & _
                    dms.get_data("ModelDesc", 7, 0, 0) & " " & _
                    dms.get_data("ModelDesc", 8, 0, 0)
        End Get
    End Property


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' With no model code the click does nothing and the form stays open.
            If dms.get_data("Model", 1, 0, 0) <> "" Then
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmAddModelToKit_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
