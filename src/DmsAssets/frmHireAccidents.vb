''' <summary>
''' Dialog that exposes five accident fields as string properties, each read and written directly
''' through dms.data under the "Accident" key. Each field has its own index from 1 to 5, with 0 for
''' the last two arguments, and no value is kept on the form itself. The OK and Cancel buttons set
''' DialogResult and close the form, so the caller can tell which one was pressed.
''' </summary>
Public Class frmHireAccidents


    ''' <summary>
    ''' The brackets are needed because Date is a Visual Basic keyword; this property uses index 1.
    ''' </summary>
    Public Property [Date]() As String
        Get

            Return dms.data("Accident", 1, 0, 0)

        End Get
        Set(value As String)
            dms.data("Accident", 1, 0, 0) = value


        End Set
    End Property

    Public Property Description() As String
        Get

            Return dms.data("Accident", 2, 0, 0)

        End Get
        Set(value As String)
            dms.data("Accident", 2, 0, 0) = value


        End Set
    End Property
    Public Property OwnClaim() As String
        Get

            Return dms.data("Accident", 3, 0, 0)

        End Get
        Set(value As String)
            dms.data("Accident", 3, 0, 0) = value


        End Set
    End Property
    Public Property thirdPartyClaim() As String
        Get

            Return dms.data("Accident", 4, 0, 0)

        End Get
        Set(value As String)
            dms.data("Accident", 4, 0, 0) = value


        End Set
    End Property
    Public Property Fault() As String
        Get

            Return dms.data("Accident", 5, 0, 0)

        End Get
        Set(value As String)
            dms.data("Accident", 5, 0, 0) = value


        End Set
    End Property
   
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Try
            ' DialogResult is set before Close so that ShowDialog returns OK; any exception is
            ' swallowed silently.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch
        End Try
    End Sub
End Class
