''' <summary>
''' The diary's entry class. The base forms' Messages button, the main menu and the other parts
''' load it by name (LoadMeByName("DMSDiary.dll", "DMSDiary.Message")) or create it directly, and
''' each member opens the form of this part that does the job.
''' </summary>
Public Class Message
    Implements IDisposable

    ''' <summary>The user's inbox and sent items, with today's activity list.</summary>
    Public Sub ViewMessages()
        Using frm As New frmViewMessages
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>One stored internal message (WIN.MESSAGE.GET), with reply and delete.</summary>
    Public Sub ViewMessage(ByVal messageId As String)
        Using frm As New frmViewMessage(messageId)
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>A new internal message to chosen staff (WIN.SEND.INTERNAL.MESSAGE).</summary>
    Public Sub SendMessage()
        Using frm As New frmMessage
            frm.ShowDialog()
        End Using
    End Sub

    Public Sub sendsms(ByVal telno As String, ByVal CustomerId As String)
        Using frm As New frmMessage
            frm.sendSms(telno, CustomerId)
            frm.ShowDialog()
        End Using
    End Sub

    Public Sub sendsms(ByVal telno As String, ByVal CustomerId As String, ByVal Message As String)
        Using frm As New frmMessage
            frm.sendSms(telno, CustomerId, Message)
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Silently = True sends at once without showing the form; a failure is thrown to the caller
    ''' (frmMessage.SendSMSMessage rethrows in silent mode).
    ''' </summary>
    Public Sub sendsms(ByVal telno As String, ByVal CustomerId As String, ByVal Message As String, ByVal Silently As Boolean)
        Using frm As New frmMessage
            frm.sendSms(telno, CustomerId, Message, Silently)
            If Silently Then
                frm.SendSMSMessage()
            Else
                frm.ShowDialog()
            End If
        End Using
    End Sub

    ''' <summary>SMS for an enquiry, from the SMS templates.</summary>
    Public Sub sendSalesSms(ByVal TelNo As String, ByVal CustomerId As String, ByVal CustomerName As String, Optional ByVal enqID As Integer = 0)
        Using frm As New frmSalesSms(TelNo, CustomerId, CustomerName, enqID)
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>SMS for a job card, from the SMS templates.</summary>
    Public Sub sendSalesSms(ByVal TelNo As String, ByVal CustomerId As String, ByVal CustomerName As String, ByVal jobNo As String, ByVal isJob As Boolean)
        Using frm As New frmSalesSms(TelNo, CustomerId, CustomerName, jobNo, isJob)
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>SMS for a job card's vehicle health check; /VHCURL/ in the template becomes VhcLink.</summary>
    Public Sub sendVhcSms(ByVal TelNo As String, ByVal CustomerId As String, ByVal CustomerName As String, ByVal jobNo As String, ByVal VhcLink As String)
        Using frm As New frmSalesSms(TelNo, CustomerId, CustomerName, jobNo, VhcLink)
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>E-mail to an enquiry's customer from the sales templates.</summary>
    Public Sub SendSalesMessage(ByVal enqNo As String, ByVal custName As String, ByVal emailAddress As String)
        Using frm As New frmSalesMessage(enqNo, custName, emailAddress)
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>E-mail to a job card's customer from the workshop templates.</summary>
    Public Sub SendSalesMessage(ByVal jobNo As String, ByVal custName As String, ByVal emailAddress As String, ByVal job As Boolean)
        Using frm As New frmSalesMessage(jobNo, custName, emailAddress, job)
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>A blank e-mail; the recipient is picked from the staff or the customers.</summary>
    Public Sub SendSalesCustomerMessage()
        Using frm As New frmSalesMessage
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>A stored e-mail (MESSAGES), read-only, with reply when it was received.</summary>
    Public Sub ViewSalesMessage(ByVal idMessage As String)
        Using frm As New frmSalesMessage(idMessage)
            frm.ShowDialog()
        End Using
    End Sub

    Public Sub ViewTelephoneBook()
        Using frm As New frmTelephoneBook
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>A new to-do item (MESSAGES type 11).</summary>
    Public Sub CreateTask()
        Using frm As New frmToDoItem
            frm.ShowDialog()
        End Using
    End Sub

    Public Sub ViewTask(ByVal taskRef As String)
        Using frm As New frmToDoItem
            frm.ViewTask(taskRef)
        End Using
    End Sub

    Public Sub ViewDiaryEntry(ByVal DiaryRef As String)
        Using frm As New frmDiaryEntry
            frm.DiaryId = DiaryRef
            frm.ShowDialog()
        End Using
    End Sub

    Public Sub ViewDemoDiaryEntry(ByVal DiaryRef As String)
        Using frm As New frmDemoDiary(DiaryRef)
            frm.ShowDialog()
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub

End Class
