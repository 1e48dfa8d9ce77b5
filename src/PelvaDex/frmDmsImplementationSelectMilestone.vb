''' <summary>
''' Milestone and Offset pass straight through to dms.data slots 1 and 2 under the key "Select", so
''' their values live there and not in the form; DmsButton2 closes as Cancel, while DmsButton1 only
''' closes.
''' </summary>
Public Class frmDmsImplementationSelectMilestone

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub

    Public Property Milestone As String
        Get
            Return dms.data("Select", 1)
        End Get
        Set(value As String)
            dms.data("Select", 1) = value
        End Set
    End Property


    Public Property Offset As String
        Get
            Return dms.data("Select", 2)
        End Get
        Set(value As String)
            dms.data("Select", 2) = value
        End Set
    End Property

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        ' Setting the result before Close lets a caller of ShowDialog see Cancel when this button
        ' is used.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
