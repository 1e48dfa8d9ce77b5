' Lets the user choose a technician for a job. On load, the given list becomes the "Technicians"
' record, and the first value of each entry fills the combo box. Assign closes the dialog with OK,
' and the caller can then read the last selection through GetAssignedTech.
Imports TalvoTia
Imports PrideRel
Public Class frmWorkshopControllerAssignTechToJob
    Inherits frmDmsBase
    Private jobNo As String
    Private technicians As DynamicArray

    Public Sub New(ByVal job As String, ByVal techs As DynamicArray)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        jobNo = job
        technicians = techs

    End Sub

    Private assignedTech As String
    Private Sub frmWorkshopControllerAssignTechToJob_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Text += " " + jobNo

        dms.CreateRecordOnly("Technicians")
        dms.record("Technicians") = technicians
        PopulateComboBox()

    End Sub
    Private Sub PopulateComboBox()
        Dim count As Integer
        Dim i As Integer
        count = dms.Dcount("Technicians")
        ' The loop runs from 1 through the count, so a count of 3 adds entries 1 to 3 and a count
        ' of 0 adds nothing.
        For i = 1 To count
            DmsComboBox1.Items.Add(dms.Data("Technicians", i, 1))
        Next
    End Sub
    ''' <summary>
    ''' Returns Nothing if no entry was ever selected, even after Assign returns OK.
    ''' </summary>
    Public Function GetAssignedTech()
        Return assignedTech
    End Function
    Private Sub btnAssign_Click(sender As Object, e As EventArgs) Handles btnAssign.Click
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub DmsComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles DmsComboBox1.SelectedIndexChanged
        assignedTech = DmsComboBox1.SelectedItem.ToString()
    End Sub
End Class
