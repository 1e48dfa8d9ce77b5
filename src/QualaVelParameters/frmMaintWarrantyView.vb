' Dialog for editing one row of a warranty list: the caller passes the list as a string and a row
' number, and reads the edited list back through returnData after the dialog closes. The
' constructor loads the string into a "WarrantyList" record and gives the row number to all seven
' text boxes. Save closes with Yes only when every field in the row is filled, and Delete clears
' the row and also closes with Yes.
Imports DorleVo
Imports DorleVo.clsDmsData

Public Class frmMaintWarrantyView
#Region "Form fields"
    Private WithEvents _dms As DorleVo.clsDmsData
    Dim _RowNo As Integer
#End Region
#Region "Form properties"
    Public Property DmsDataControl As clsDmsData
        Get
            Return _dms
        End Get
        Set(value As clsDmsData)
            ' A Nothing value is ignored, so the previous control and its backup record stay in
            ' place.
            If Not IsNothing(value) Then
                _dms = value
                _dms.CreateRecordOnly("WarrantyViewBak")
                ' Copies the current "WarrantyView" record into "WarrantyViewBak" so that a backup
                ' exists as soon as the control is assigned.
                _dms.Record("WarrantyViewBak") = _dms.Record("WarrantyView")
            End If
        End Set
    End Property

    Public Sub New(ByVal _data As String, RowNo As Integer)

        InitializeComponent()
        dms.CreateRecordOnly("WarrantyList")
        dms.Record("WarrantyList").StringVal = _data
        _RowNo = RowNo
        DmsTextBox1.Vmc = _RowNo
        DmsTextBox2.Vmc = _RowNo
        DmsTextBox3.Vmc = _RowNo
        DmsTextBox4.Vmc = _RowNo
        DmsTextBox5.Vmc = _RowNo
        DmsTextBox6.Vmc = _RowNo
        DmsTextBox7.Vmc = _RowNo

    End Sub

    ReadOnly Property returnData() As String
        Get
            Return dms.Record("WarrantyList").StringVal
        End Get
    End Property
#End Region
#Region "Form routines"
    Private Sub frmMaintWarrantyView_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A row number of 0 or below shows a warning and closes the dialog with Cancel before any
        ' controls are refreshed.
        If _RowNo <= 0 Then
            clsDmsData.DmsMsgbox("No record selected", MsgBoxStyle.Exclamation, "Invalid Selection!")
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Exit Sub
        End If
        dms.NoEvents = False
        dms.RefreshControls()
    End Sub
#End Region
#Region "Control Events"
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles BtnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        For index = 1 To 7
            ' Checks fields 1 to 7 of the row at sub-index 0; the first empty field stops the save
            ' and leaves the dialog open.
            If dms.Data("WarrantyList", index, _RowNo, 0) = "" Then
                clsDmsData.DmsMsgbox("Please complete all fields before saving.", MsgBoxStyle.Exclamation, "Incomplete Data")
                Exit Sub
            End If
        Next
        Me.DialogResult = DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub BtnDelete_Click(sender As Object, e As EventArgs) Handles BtnDelete.Click
        For index = 1 To 7
            dms.Delete("WarrantyList", index, _RowNo, 0)
        Next
        ' Returns Yes just as Save does, so the dialog result alone does not tell a delete from a
        ' save.
        Me.DialogResult = DialogResult.Yes
        Me.Close()
    End Sub
#End Region

End Class
