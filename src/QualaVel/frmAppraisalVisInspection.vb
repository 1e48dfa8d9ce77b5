''' <summary>
''' When the form loads, it reads appraisal fields 64 to 67 from dms and builds a QualaVelGraphics
''' helper over pbCar. The helper is given the field 67 options, split on the VM separator, and
''' redraws the three stored detail values. Each resulting mark is then listed as a numbered row
''' with its annotation and extra text. Any exception is logged through WriteDiagnostics instead of
''' being raised.
''' </summary>
Public Class frmAppraisalVisInspection
    Inherits TalvoTia.frmDmsBase

    Private WithEvents _ctlClass As JalriTo.QualaVelGraphics
    Private _img As Image
    Public VehicleType As String = String.Empty

    Private Sub frmAppraisalVisInspection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Setup the Form Stuff
        Setup()

    End Sub

    Private Sub Setup()

        Try

            Dim vehicleDetail(2) As String
            Dim carTypeJpg As String = String.Empty

            vehicleDetail.Initialize()

            'Load up the vehicle appraisal onto the form
            With dms

                'Vehicle Condition Diagram
                'Resets as it is called again when re-loading from database

                Dim options() As String = dms.get_data("Appraisal", 67, 0, 0).Split(CChar(DorleVo.clsDmsData.VM))

                ' Any value other than exactly "Car", including the empty default, selects the van
                ' image.
                If VehicleType <> "Car" Then
                    carTypeJpg = "vanBlueprint.png"
                End If

                _ctlClass = New JalriTo.QualaVelGraphics(pbCar, Me, carTypeJpg)

                _ctlClass.SetOptions(options)
                _img = pbCar.Image

                vehicleDetail(0) = .get_data("Appraisal", 64, 0, 0)
                vehicleDetail(1) = .get_data("Appraisal", 65, 0, 0)
                vehicleDetail(2) = .get_data("Appraisal", 66, 0, 0)

                _ctlClass.DrawFromMemory(vehicleDetail)

                ' Clearing first keeps rows from doubling when Setup runs again on reload.
                lvwAnnotation.Items.Clear()

                ' Marks are numbered from 1, so zero marks leaves the list empty.
                For lintRow As Integer = 1 To _ctlClass.MarkCount

                    ' The "00" format pads the number, so row 3 shows as "03".
                    Dim listItem As New ListViewItem(lintRow.ToString("00"))
                    listItem.SubItems.Add(_ctlClass.GetAnnotation(lintRow))
                    listItem.SubItems.Add(_ctlClass.GetAdditionalText(lintRow))

                    lvwAnnotation.Items.Add(listItem)

                Next
            End With

        Catch ex As Exception

            WriteDiagnostics("QualaVel.frmAppraisalVisInspection.TableFormat() - Error: " & ex.Message, Nothing)

        End Try

    End Sub

End Class
