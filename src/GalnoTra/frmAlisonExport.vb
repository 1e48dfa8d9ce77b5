' Lets the user enter export parameters in the Alison record and then runs the export. Loading the
' form prepares that record under PARAMETERS and JUNK. The run button checks the required fields,
' passes the whole record to WIN.CREATE.ALISON.EXPORT, confirms and closes, and any error is
' written to diagnostics.
Option Explicit On

Imports DorleVo
Public Class frmAlisonExport

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Closes the form without running the export.
    ''' </summary>
    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Me.Close()
    End Sub

    Private Sub frmAlisonExport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A failure here is only logged, and the form still opens.
        Try

            'ensure we have the correct empty record
            dms.createrecord("Alison", "PARAMETERS", "JUNK", clsDmsData.ReadAction.IsSelect)

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmAlisonExport_Load() - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Fields 1, 3 and 4 are checked in that order, and checking stops at the first empty one, so
    ''' each click shows at most one message. Field 2 is never checked.
    ''' </summary>
    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            'check entries on screen
            If dms.get_data("Alison", 1) = "" Then
                clsDmsData.DmsMsgbox("Nominal Ledger Period must be filled in")
            Else
                If dms.get_data("Alison", 3) = "" Then
                    clsDmsData.DmsMsgbox("Calender Period must be filled in")
                Else
                    If dms.get_data("Alison", 4) = "" Then
                        clsDmsData.DmsMsgbox("BM Code must be filled in")
                    Else
                        ' The whole record is passed, including fields that were not validated.
                        dms.CallProg("WIN.CREATE.ALISON.EXPORT", dms.get_record("Alison"))
                        ' Reached only if CallProg returned without throwing.
                        clsDmsData.DmsMsgbox("ProQuest Alison Export Files created")
                        Me.Close()
                    End If
                End If
            End If
        Catch ex As Exception
            ' On failure the form stays open and the user is told the export was not created.
            WriteDiagnostics("GalnoTra.frmAlisonExport.DmsButton1_Click() - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("ProQuest Alison Export Files could not be created: " & ex.Message)
        End Try

    End Sub
End Class
