' A single button toggles the form between fetching a part master record and saving it back. On
' load, the part number record gets the user's branch and is passed to a GET program; the result
' fills the Part record and Populate adjusts the controls. On save, Part goes to a SET program,
' both records are cleared and the controls are refreshed. Errors are logged, and the user sees a
' message.
Imports TalvoTia.frmDmsBase
Public Class frmViewMaster
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Picks which branch the next btnLoad click runs; the button caption is kept in step, showing
    ''' Save when True and Load when False.
    ''' </summary>
    Private _PartLoaded As Boolean = False
    Private Sub frmViewMaster_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click

        Try
            If _PartLoaded = False Then
                ' With an empty part number nothing happens and the flag stays False, so the next
                ' click tries to load again.
                If dms.data("PartNo", 1, 0, 0) <> "" Then       'Branchno
                    ' The branch is written into the PartNo record before that whole record is
                    ' passed to the GET call.
                    dms.data("PartNo", 2, 0, 0) = dmsuser.BranchNo


                    dms.record("Part") = dms.callprog("WIN.PARTS.MASTER.RECORD.GET", dms.record("PartNo"))

                    _PartLoaded = True
                    btnLoad.Text = "Save"
                    Populate()
                End If
            Else
                dms.callprog("WIN.PARTS.MASTER.RECORD.SET", dms.record("Part"))

                ' Clearing the flag and both records lets the next click start a fresh load.
                _PartLoaded = False
                dms.resetrecord("Part")
                dms.resetrecord("PartNo")


                dms.RefreshControls()
                btnLoad.Text = "Load"
            End If
        Catch ex As Exception
            WriteDiagnostics("frmViewMaster_btnLoad_Click - Error: " & ex.Message, Nothing)
            DmsMsgbox("The part could not be loaded or saved: " & ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    Private Sub Populate()

        txtSubGroup.LookupItemName = "PARTS.GROUP." & dms.data("Part", 5, 0, 0)
        Try

            ' If field 7 of Part reads 0, pricing is disabled; any other number, such as 3,
            ' enables it.
            If dms.datanumeric("Part", 7, 0, 0) = 0 Then
                grpPricing.Enabled = False
            Else
                grpPricing.Enabled = True
            End If


        Catch ex As Exception
            WriteDiagnostics("frmViewMaster_Populate - Error: " & ex.Message, Nothing)

        End Try
    End Sub


    Public Sub DmsShowdialog()

        Try
            Me.ShowDialog()

        Catch ex As Exception
            WriteDiagnostics("frmViewMaster_DmsShowdialog - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged

        Try
            ' This uses the same prefix as Populate, so a change to field 5 rebuilds the sub group
            ' lookup name.
            txtSubGroup.LookupItemName = "PARTS.GROUP." & dms.data("Part", 5, 0, 0)

        Catch ex As Exception
            WriteDiagnostics("frmViewMaster_DmsLookup2_DmsChanged - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsCheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsCheckBox1.CheckedChanged
        Populate()
    End Sub
End Class
