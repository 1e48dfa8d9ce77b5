''' <summary>
''' The job line editor for a card that is already invoiced (DmsJobList opens it when the card is
''' closed): the same dialog as frmAddOperation on the line, handing the edited card back through
''' Jobcard.
''' </summary>
Public Class frmAddOperationInvoiced
    Inherits frmAddOperation

    Public Sub New(jobcard As PrideRel.DynamicArray, RequestNo As Integer, JobLineNo As Integer)
        MyBase.New(jobcard, RequestNo, JobLineNo)
        Me.Text = "Invoiced Job Line"
    End Sub
End Class
