''' <summary>
''' Collects a new factory option's description and price in a FactOpt record created at
''' construction. The Add button closes the dialog with OK only when both fields are non-empty, and
''' callers then read the values through the read-only properties.
''' </summary>
Public Class frmNewFactoryOption
    Inherits TalvoTia.frmDmsBase

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        ' Sets up the FactOpt record that btnAdd_Click and both properties read from.
        dms.createrecord("FactOpt", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoAction)

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try

            ' Field 1 (description) is checked before field 2 (price), so when both are empty only
            ' the description message appears.
            If dms.get_data("FactOpt", 1, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("No Description Entered!", vbOKOnly + vbExclamation, Nothing)
                Exit Sub

            ElseIf dms.get_data("FactOpt", 2, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("No Price Entered!", vbOKOnly + vbExclamation, Nothing)
                Exit Sub

            End If

            ' Only reached when both fields passed validation.
            DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            writeDiagnostics("frmNewFactoryOption_btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property Description As String
        Get
            Return dms.get_data("FactOpt", 1, 0, 0)
        End Get
    End Property
    Public ReadOnly Property Price As String
        Get
            Return dms.get_datamr2("FactOpt", 2, 0, 0)
        End Get
    End Property
End Class
