''' <summary>
''' A form that edits which driver is assigned to a van for the user's branch. On load it creates a
''' "Vans" record and prefills it from the constructor arguments. Save and delete each copy branch,
''' driver and van into a "Result" record and pass it to a named program through dms.CallProg, then
''' close.
''' </summary>
Public Class frmVanDriver

#Region "Globals"
    ''' <summary>
    ''' Empty string means that field is left unfilled on load.
    ''' </summary>
    Dim DriverName As String
    Dim VanID As String
#End Region

#Region "Constructors"
    Sub New(Optional ByVal driver As String = "", Optional ByVal van As String = "")
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        DriverName = driver
        VanID = van
    End Sub
#End Region
    Private Sub frmVanDriver_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        dms.CreateRecordOnly("Vans")
        ' Field 1 holds the driver and field 2 the van; both handlers read them back from here.
        If Not String.IsNullOrEmpty(DriverName) Then dms.data("Vans", 1, , ) = DriverName
        If Not String.IsNullOrEmpty(VanID) Then dms.data("Vans", 2, , ) = VanID

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' When both fields are blank nothing is sent and the form just closes.
            If dms.data("Vans", 1, , ) = "" And dms.data("Vans", 2, , ) = "" Then
                Me.Close()
                Exit Sub
            End If
            dms.CreateRecordOnly("Result")
            dms.data("Result", 1, , ) = dmsUser.BranchNo
            dms.data("Result", 2, , ) = dms.data("Vans", 1, , )
            dms.data("Result", 3, , ) = dms.data("Vans", 2, , )

            ' The reply replaces the "Result" record but is not read further here.
            dms.record("Result") = dms.CallProg("WIN.PARTS.VANS.SET", dms.record("Result"))
            Me.Close()
        Catch ex As Exception
            ' Close is skipped on error, so the form stays open for another try.
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try

    End Sub

    Private Sub btnDeleteDriver_Click(sender As Object, e As EventArgs) Handles btnDeleteDriver.Click
        Try

            ' Unlike save, there is no blank check, so the delete call is made even with empty
            ' fields.
            dms.CreateRecordOnly("Result")
            dms.data("Result", 1, , ) = dmsUser.BranchNo
            dms.data("Result", 2, , ) = dms.data("Vans", 1, , )
            dms.data("Result", 3, , ) = dms.data("Vans", 2, , )

            dms.record("Result") = dms.CallProg("WIN.PARTS.VANS.DELETE.DRIVER", dms.record("Result"))
            Me.Close()
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub
End Class
