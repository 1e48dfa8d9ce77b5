' Keeps a job card record handed in by the caller and exposes it through JobCard. Whenever the
' checkbox changes, it raises UpdateJobCardData with position 194 of that record so a listener can
' apply the value.
Imports DorleVo
Imports DmsObjects

Public Class frmFGAReception
    Inherits TalvoTia.frmDmsBase

    Public Event UpdateJobCardData(amc As String, data As String)

    Public Sub New(ByVal Jobcard As Object)
        Me.InitializeComponent()
        ' The JobCard record is created before the caller's object is stored into it.
        dms.CreateRecordOnly("JobCard")
        dms.record("JobCard") = Jobcard
    End Sub

    Private Sub frmFGACostWarrantyJobLine_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public ReadOnly Property JobCard As PrideRel.DynamicArray
        Get
            Return dms.record("JobCard")
        End Get
    End Property

    Private Sub DmsCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox1.CheckedChanged
        ' The value sent is read from the stored record at the time of the change, so it reflects
        ' what the checkbox edit has applied by then.
        RaiseEvent UpdateJobCardData(194, dms.data("JobCard", 194, 0, 0))
    End Sub
End Class
