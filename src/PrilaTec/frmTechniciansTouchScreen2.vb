' Builds a grid of TechnicianObj tiles from the list returned by the back-end program
' WIN.WORKS.TECHS.SCREEN. Absent technicians go in grpOut and present ones in grpIn. Selecting a
' tile opens a clock-in, clock-off-job or clock-on-job dialog, then rebuilds the grid. NoClose is
' raised while such a dialog is open, so the hosting form's timer does not replace this form
' mid-dialog.
Imports TalvoTia.frmDmsBase
Imports System.Windows.Forms

Public Class frmTechniciansTouchScreen2
    Private Sub frmTechniciansTouchScreen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Grows by one element per list row through ReDim Preserve and is reset to Nothing on each
    ''' rebuild.
    ''' </summary>
    Private Technician() As PrilaTec.TechnicianObj
    Private _TechniciansScreen As Boolean
    Public Property TechniciansScreen() As Boolean
        Get
            Return _TechniciansScreen
        End Get
        Set(ByVal value As Boolean)
            _TechniciansScreen = value
        End Set
    End Property
    Public Sub populatescreen()
        Dim Top, Left, TopIn, LeftIn, IdxIn, ctrlidx As Int32

        Try
            ' Disposing a control removes it from its parent's collection, so the loop runs
            ' backwards to avoid skipping items.
            For i As Integer = grpOut.Controls.Count - 1 To 0 Step -1
                grpOut.Controls(i).Dispose()
            Next
            For i As Integer = grpIn.Controls.Count - 1 To 0 Step -1
                grpIn.Controls(i).Dispose()
            Next
            grpOut.Controls.Clear()
            grpIn.Controls.Clear()
            Technician = Nothing

            dms.CreateRecordOnly("TechnicianList")

            ' The parameter record carries the branch number in field 1 and, in field 2, 1 or 0
            ' from TechniciansScreen.
            dms.createrecord("tmp", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
            dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)

            If _TechniciansScreen Then
                dms.set_data("tmp", 2, 0, 0, 1)
            Else
                dms.set_data("tmp", 2, 0, 0, 0)
            End If

            dms.set_record("TechnicianList", dms.CallProg("WIN.WORKS.TECHS.SCREEN", dms.get_record("tmp")))

            Dim cnt As Int32 = dms.get_Dcount("TechnicianList", 0, 0)
            Left = 5 : Top = 20
            LeftIn = 5 : TopIn = 20
            ' Tiles are made only from row 3 onward, so a count below 3 produces an empty grid.
            For Id As Integer = 3 To cnt
                ReDim Preserve Technician(ctrlidx)
                Technician(ctrlidx) = New TechnicianObj
                With Technician(ctrlidx)
                    .TechnicianNo = dms.get_data("TechnicianList", Id, 1, 0)
                    .TechnicianName = dms.get_data("TechnicianList", Id, 2, 0)

                    ' A status of "ABSENT" or "NOT IN" in field 3 puts the tile in grpOut, which
                    ' has its own layout cursor.
                    If dms.get_data("TechnicianList", Id, 3, 0) = "ABSENT" Or _
                        dms.get_data("TechnicianList", Id, 3, 0) = "NOT IN" Then
                        .Absent = True : grpOut.Controls.Add(Technician(ctrlidx))
                        .Left = LeftIn : .Top = TopIn
                        ' Tiles sit 183 apart and wrap once Left exceeds 970. Left takes 5, 188,
                        ' 371, 554, 737 and 920, then 1103 wraps to 5 with Top 109 lower, giving
                        ' six tiles per row.
                        LeftIn += 183 : If LeftIn > 970 Then
                            LeftIn = 5 : TopIn += 109
                        End If
                    Else
                        .Absent = False
                        ' A numeric field 4 is a job number, with its start in field 5, its times
                        ' in fields 10 and 9, and its status in 12. Otherwise field 4's text is
                        ' the non-productive status.
                        If IsNumeric(dms.get_data("TechnicianList", Id, 4, 0)) Then
                            .CurrentJobNo = dms.get_data("TechnicianList", Id, 4, 0)
                            .CurrentJobStart = dms.get_data("TechnicianList", Id, 5, 0)
                            .TimeText = "Time : " & dms.get_data("TechnicianList", Id, 10, 0) & "/" & dms.get_data("TechnicianList", Id, 9, 0)
                            .NonProductiveStatus = ""
                            .JobStatus = dms.get_data("TechnicianList", Id, 12, 0)
                        Else
                            .CurrentJobNo = ""
                            .CurrentJobStart = ""
                            .NonProductiveStatus = dms.get_data("TechnicianList", Id, 4, 0)
                        End If

                        grpIn.Controls.Add(Technician(ctrlidx))

                        .Left = Left : .Top = Top
                        Left += 183 : If Left > 970 Then
                            Left = 5 : Top += 109
                        End If
                    End If
                End With
                AddHandler Technician(ctrlidx).TechnicianSelected, AddressOf TechSelected
                ctrlidx += 1
            Next
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansTouchScreen2.vb_populatescreen - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Timer1_Elapsed(ByVal sender As System.Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
    End Sub

    ''' <summary>
    ''' Read by the hosting form's timer to hold off its rebuild.
    ''' </summary>
    Public NoClose As Boolean = False

    Private Sub TechSelected(ByVal Tech As PrilaTec.TechnicianObj)
        Try
            NoClose = True
            ' An absent technician gets the clock-in dialog.
            If Tech.Absent Then
                Dim f As New PrilaTec.frmTechniciansClockIn(Tech.TechnicianNo)
                f.ShowDialog()
                populatescreen()
                NoClose = False
                Try
                    f.Dispose()
                    f = Nothing
                Catch
                End Try
            Else
                ' Field 6 of the verify result decides between dialogs. A non-empty value is
                ' passed to clock-off-job as the current job, and an empty one leads to
                ' clock-on-job.
                dms.CreateRecordOnly("tmp")
                dms.CreateRecordOnly("Technician")
                dms.set_data("tmp", 1, 0, 0, Tech.TechnicianNo)
                dms.set_record("Technician", dms.CallProg("WIN.WORKS.VERIFY.TECHNICIAN", dms.get_record("tmp")))
                If dms.get_data("Technician", 6, 0, 0) <> "" Then
                    Dim f As New PrilaTec.frmTechniciansClockOffJob(dms.get_data("Technician", 6, 0, 0), Tech.TechnicianNo, TechniciansScreen)
                    f.ShowDialog()
                    Try
                        f.Dispose()
                        f = Nothing
                    Catch
                    End Try
                    populatescreen()
                Else
                    Dim f As New PrilaTec.frmTechniciansClockOnJob(Tech.TechnicianNo, TechniciansScreen)
                    f.ShowDialog()
                    Try
                        f.Dispose()
                        f = Nothing
                    Catch

                    End Try
                    populatescreen()
                End If
                NoClose = False
            End If
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansTouchScreen2.vb_TechSelected - Error: " & ex.Message, Nothing)
        Finally
            ' Clears NoClose even when a dialog or the rebuild throws, so the host timer's refresh
            ' is never blocked for good.
            NoClose = False
        End Try
    End Sub

    Private Sub grpIn_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grpIn.Enter

    End Sub
End Class
