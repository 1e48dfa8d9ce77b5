' Edits one date held in field 1 of the "Date" record. The constructor seeds that field and sets
' the caption, and the Date property reads and writes the same field.
Imports TalvoTia

Public Class frmDmsImplementationMilestoneEdit
    Sub New(Description As String, [Date] As String)


        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Date")
        dms.data("Date", 1, 0, 0) = [Date]
        Me.Text = Description
    End Sub

    Property [Date]() As String
        Get
            Return dms.data("Date", 1, 0, 0)
        End Get
        Set(value As String)

            dms.data("Date", 1, 0, 0) = value
        End Set
    End Property

    Private Sub frmDmsImplementationMilestoneEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' After the button closes the form, the caller reads Date.
    ''' </summary>
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.Hide()
        Me.Close()
    End Sub
End Class
