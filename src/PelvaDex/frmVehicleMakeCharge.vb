''' <summary>
''' A dialog that lets the user change or delete the charge for one vehicle make. The constructor
''' keeps the values passed in, and Load copies the id, the charge and the user's branch into a
''' "MakeCharge" record. Save and Delete each send that record to a named server program and show
''' the reply text from field 2 of "Result". Each then closes the dialog with OK when field 1 is
''' "1", and with Cancel otherwise.
''' </summary>
Public Class frmVehicleMakeCharge
    Dim Make As String
    Dim MakeCharge As String
    Dim MakeId As String
    ''' <summary>
    ''' Every argument is optional and defaults to an empty string, so the form can be opened with
    ''' no values.
    ''' </summary>
    Public Sub New(Optional ByVal vehicleMake As String = "", Optional ByVal vehicleMakeCharge As String = "", Optional ByVal vehicleMakeId As String = "")
        MyBase.New()

        InitializeComponent() 'Required by Windows Form Designer 

        Me.Make = vehicleMake
        Me.MakeCharge = vehicleMakeCharge
        Me.MakeId = vehicleMakeId
    End Sub

    Private Sub frmVehicleMakeCharge_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            ' The record must exist before set_data fills it, and both button handlers later read
            ' this same record.
            dms.CreateRecordOnly("MakeCharge")

            ' The MAKE (code) is already identified on form (MakeId). Just gives user ability to alter charge
            dms.set_data("MakeCharge", 1, , , MakeId)

            dms.set_data("MakeCharge", 2, , , MakeCharge)

            'BranchNo, set to current user's branch to save
            dms.set_data("MakeCharge", 3, , , dmsuser.BranchNo)

        Catch excErr As Exception
            clsDmsData.DmsMsgbox(excErr.Message, MsgBoxStyle.Exclamation, "Error Loading Charge")
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try

            ' A fresh "Result" record is made on each click, so an earlier reply cannot leak into
            ' this one.
            dms.CreateRecordOnly("Result")
            dms.set_record("Result", dms.CallProg("WIN.HOUSE.CHARGE.MAKES.SET", dms.get_record("MakeCharge")))
            clsDmsData.DmsMsgbox(dms.get_data("Result", 2), MsgBoxStyle.OkOnly, "Saved Charge!")

            ' Only "1" counts as success; any other code, including an empty one, closes with
            ' Cancel after the message is shown.
            If dms.get_data("Result", 1) = "1" Then
                Me.DialogResult = DialogResult.OK
                Me.Close()
            Else
                Me.DialogResult = DialogResult.Cancel
                Me.Close()
            End If

        Catch excErr As Exception
            clsDmsData.DmsMsgbox(excErr.Message, MsgBoxStyle.Exclamation, "Error Saving Charge")
        Finally
        End Try
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try


            dms.CreateRecordOnly("Result")
            ' This sends the same record as Save, but to the delete program, and reads a reply
            ' with the same layout.
            dms.set_record("Result", dms.CallProg("WIN.HOUSE.CHARGE.MAKES.DELETE", dms.get_record("MakeCharge")))
            clsDmsData.DmsMsgbox(dms.get_data("Result", 2), MsgBoxStyle.OkOnly, "Delete Charge")

            If dms.get_data("Result", 1) = "1" Then
                Me.DialogResult = DialogResult.OK
                Me.Close()
            Else
                Me.DialogResult = DialogResult.Cancel
                Me.Close()
            End If

        Catch excErr As Exception
            ' On an exception the dialog stays open and DialogResult is left unchanged.
            clsDmsData.DmsMsgbox(excErr.Message, MsgBoxStyle.Exclamation, "Error Deleting Charge")
        Finally
        End Try
    End Sub

End Class
