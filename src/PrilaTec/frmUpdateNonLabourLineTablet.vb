' Form holding a job card as the Dms record "JobCard", which the JobCard property reads and
' replaces; the constructor also passes request and job numbers to four text boxes.
Imports DorleVo
Imports PrideRel

Public Class frmUpdateNonLabourLineTablet
    Sub New(Jobcard As DynamicArray, requestNo As Integer, jobNo As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Dms = New clsDmsData()
        Dms.CreateRecordOnly("JobCard")
        Dms.record("JobCard") = Jobcard


        ' Each text box receives requestNo as Vmc and jobNo as Svmc.
        txtAuthorised.Vmc = requestNo
        txtAuthorised.Svmc = jobNo
        txtDescription.Vmc = requestNo
        txtDescription.Svmc = jobNo
        txtPrice.Vmc = requestNo
        txtPrice.Svmc = jobNo
        txtTime.Vmc = requestNo
        txtTime.Svmc = jobNo
    End Sub

    Public Property JobCard As DynamicArray
        Get
            Return Dms.record("JobCard")
        End Get
        Set(value As DynamicArray)
            Dms.record("JobCard") = value
        End Set
    End Property
    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' OK only closes the form.
        Me.Close()
    End Sub
End Class
