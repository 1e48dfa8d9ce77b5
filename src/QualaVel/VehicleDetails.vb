''' <summary>
''' Displays one vehicle's registration number, registration date, chassis number, engine number,
''' colour and trim, read through the dms object created in the constructor. Assigning VehicleId
''' drives everything: it loads the vehicle record under the name "VehicleFile" and fills each box
''' from its fields. Colour and trim can also trigger a second record load.
''' </summary>
Public Class VehicleDetails
	Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
		' dms must exist before VehicleId is assigned, because the setter reads through it.
		dms = New DorleVo.clsDmsData

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private m_VehicleId As String
	Public Property VehicleId() As String
		Get
			Return m_VehicleId
		End Get
		Set(ByVal Value As String)
			' Setting VehicleId reloads every box. Any failure is only logged; boxes are emptied
			' first, so boxes not filled before the error stay empty.
			Try
				m_VehicleId = Value
				txtRegNo.Text = ""
				txtRegDate.Text = ""
				txtChassisNo.Text = ""
				txtEngineNo.Text = ""
				txtColour.Text = ""
				txtTrim.Text = ""

                dms.createrecord("VehicleFile", "CUSTOMERS.VEHICLES", m_VehicleId, DorleVo.clsDmsData.ReadAction.FirstDefault)

				txtRegNo.Text = dms.get_data("VehicleFile", 2, 0, 0)
				txtRegDate.Text = dms.get_dataDate("VehicleFile", 13, 2, 0)
                txtChassisNo.Text = dms.get_data("VehicleFile", 7, 1, 0)
                txtEngineNo.Text = dms.get_data("VehicleFile", 9, 0, 0)
				' A numeric colour value is used as a position in a separate colours record. Its
				' key joins the vehicle's (1,1) and (1,2) values with dots, so A and B give
				' "A.B.COLOURS". Non-numeric colour text is shown unchanged.
				If IsNumeric(dms.get_data("VehicleFile", 3, 0, 0)) Then
					dms.createrecord("Colours", "MODEL.DATA", dms.get_data("VehicleFile", 1, 1, 0) & "." & dms.get_data("VehicleFile", 1, 2, 0) & ".COLOURS", DorleVo.clsDmsData.ReadAction.FirstDefault)
					txtColour.Text = dms.get_data("Colours", CInt(dms.get_datanumeric("VehicleFile", 3, 0, 0)), 0, 0)
				Else
					txtColour.Text = dms.get_data("VehicleFile", 3, 0, 0)
				End If
				If IsNumeric(dms.get_data("VehicleFile", 4, 0, 0)) Then
					' Trim uses the same lookup, with the key ending ".TRIMS".
					dms.createrecord("Trims", "MODEL.DATA", dms.get_data("VehicleFile", 1, 1, 0) & "." & dms.get_data("VehicleFile", 1, 2, 0) & ".TRIMS", DorleVo.clsDmsData.ReadAction.FirstDefault)
					txtTrim.Text = dms.get_data("Trims", CInt(dms.get_datanumeric("VehicleFile", 4, 0, 0)), 0, 0)
				Else
					txtTrim.Text = dms.get_data("VehicleFile", 4, 0, 0)
				End If

			Catch ex As Exception
				' The prefix names the form and property, so the log entry shows where the error
				' came from.
				WriteDiagnostics("QualaVel.VehicleDetails.VehicleId - Error: " & ex.Message, Nothing)
			End Try
		End Set
	End Property

    Private Sub VehicleDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub txtRegNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRegNo.TextChanged

    End Sub
End Class
