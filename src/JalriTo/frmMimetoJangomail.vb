' Fills in the branch and company numbers from the signed-in user when callers left them empty,
' and sends both to WIN.MIMETO.GET.BASE.PARAMS. It then lists each returned transaction group by
' job description, ID and online flag. Errors are logged to diagnostics, not raised.
Imports System.Windows.Forms

Public Class frmMimetoJangomail
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Callers may set these before load; GetProfile replaces an empty value with the user's own
    ''' number.
    ''' </summary>
    Public BranchNumber As String = String.Empty
    Public CompanyNumber As String = String.Empty
    Private _actionList As ActionList


#Region "Control Events"

    Private Sub frmMimetoJangomail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            GetProfile()


        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmMimetoJangomail.frmMimetoJangomail_Load - Error: " & ex.Message, Nothing)

        End Try
    End Sub

#End Region

#Region "Private Methods"
    Private Sub GetProfile()
        Try
            If BranchNumber = String.Empty Then
                BranchNumber = dmsuser.BranchNo
            End If

            If CompanyNumber = String.Empty Then
                CompanyNumber = dmsuser.CompanyNo
            End If

            dms.CreateRecordOnly("pars")
            dms.CreateRecordOnly("res")

            dms.data("pars", 1) = BranchNumber
            dms.data("pars", 2) = CompanyNumber

            dms.record("res") = dms.CallProg("WIN.MIMETO.GET.BASE.PARAMS", dms.record("pars"))

            ListView1.Items.Clear()
            ListView1.BeginUpdate()

            ' Parsed server reply, rebuilt on each GetProfile call.
            _actionList = New ActionList(dms.record("res").StringVal)

            ' Groups are looked up by 1-based keys passed as strings, e.g. "1" to "3" when the
            ' count is 3.
            For i As Integer = 1 To _actionList.JangoMailTransGroupCount
                Dim transGroup As JangoMailTransactionGroup = _actionList.JangoMailTransGroup(CStr(i))
                Dim lvItem As New ListViewItem

                lvItem.Text = transGroup.JobDescription
                lvItem.SubItems.Add(transGroup.ID)
                lvItem.SubItems.Add(IIf(transGroup.IsOnline, "Yes", "No"))

                ListView1.Items.Add(lvItem)
                lvItem = Nothing

            Next i


        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmMimetoJangomail.GetProfile - Error: " & ex.Message, Nothing)

        Finally
            ' Runs even after an error, so the list resumes repainting.
            ListView1.EndUpdate()
        End Try
    End Sub

#End Region
End Class
