' Shows a read-only list of earlier contact actions for one MIMETO item, one row per action. The
' caller must set Item before the form is shown. The Load handler uses Item for the title and then
' calls PopulateInfo, which reads Item.History and Item.MethodCodes. Errors are logged through
' WriteDiagnostics, and the form stays open.
Option Infer Off
Option Explicit On
Imports TalvoTia

Public Class frmMimetoTelephonePreviousContact
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' If this is Nothing, building the title throws, the error is logged, and PopulateInfo is
    ''' never called, so the list stays empty.
    ''' </summary>
    Public Item As MimetoDataItem

    Private Sub frmMimetoTelephonePreviousContact_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        Try

            ' The title of the form.

            Me.Text = "View Previous MIMETO Contact: " & Item.CustomerFullName & " - " & Item.VehicleRegistrationMark

            Call PopulateInfo()

            Exit Sub
        Catch ex As System.Exception

            WriteDiagnostics("JalriTo.frmMimetoTelephonePreviousContact.frmMimetoTelephonePreviousContact_Load - Error: " & ex.Message)
            Exit Sub

        End Try

    End Sub ' frmMimetoTelephonePreviousContact_Load

    Private Sub PopulateInfo()

        Dim Method As MimetoMethodCodes

        Dim Action As Integer
        Dim NoOfActions As Integer

        Dim ctrListView As ListViewItem

        Dim theHistory As MimetoHistoryItems

        Dim theDate As String
        Dim UserName As String
        Dim ToMethod As String
        Dim ActionDetails As String

        Try

            ' Clearing first stops rows from being duplicated if this is called again.
            lvwHistory.Items.Clear()

            ' Get the action history for this item

            theHistory = Item.History

            If IsNothing(theHistory) = False Then

                Method = Item.MethodCodes

                NoOfActions = theHistory.numberOfActions

                ' Action numbers start at 1 and share the same index into MethodCodes.description.
                ' With zero actions, the loop adds nothing.
                For Action = 1 To NoOfActions

                    theDate = CStr(theHistory.actionDate(Action))
                    UserName = theHistory.actionByUser(Action)
                    ActionDetails = theHistory.actionNotes(Action)
                    ToMethod = Method.description(Action)

                    ' Actions with an empty user name are skipped. For example, three actions
                    ' where the second has no user give two rows, with columns date, user, method
                    ' and notes.
                    If UserName <> "" Then
                        ctrListView = New ListViewItem(theDate)
                        ctrListView.SubItems.Add(UserName)
                        ctrListView.SubItems.Add(ToMethod)
                        ctrListView.SubItems.Add(ActionDetails)
                        lvwHistory.Items.Add(ctrListView)
                    End If
                Next
            End If
        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmMimetoTelephonePreviousContact.PopulateInfo - Error: " & ex.Message)
            Exit Sub
        End Try

    End Sub


    Private Sub DmsButton1_Click(sender As Object, e As System.EventArgs) Handles DmsButton1.Click

        Try

            ' Close the form.

            Me.Close()

            Exit Sub
        Catch ex As System.Exception

            WriteDiagnostics("JalriTo.frmMimetoTelephonePreviousContact.DmsButton1_Click - Error: " & ex.Message)
            Exit Sub

        End Try

    End Sub

End Class
