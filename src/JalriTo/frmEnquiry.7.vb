' Loads and displays data about one enquiry on the form. Customer vehicles are fetched from a
' server program once per form, and the vehicle button is enabled only when there are any. The
' salesman staff record is re-read only when the enquiry's salesman field has changed. Recording a
' contact saves the enquiry, may show a consent dialog, opens the contact dialog, then reloads the
' enquiry and its history.
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports Navigator.Plugins.Finance.FinanceAPR.Api
Imports Stimulsoft.Report.StiPropertyDelegateTypes
Imports Arebis.StandardUtils
Imports DevExpress.XtraEditors.ListBoxControl
Imports DevExpress.XtraReports.UI
Imports JalriTo.docCreator
Imports DorleVo.GeneralFunctions
Imports DmsObjects
Imports DmsObjects.MasterScreenObjs
Imports DevExpress.XtraEditors
Imports System.Security.Cryptography
Imports System.Web.Util
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.XtraEditors.Filtering.Templates

Partial Friend Class frmEnquiry
	Inherits TalvoTia.frmDmsBase

    Private Async Function GetCustomerVehicles() As Task

        If Not _custVehiclesGot Then

            ' The flag is set before the try, so a failed or empty load is never retried on later
            ' calls.
            _custVehiclesGot = True

            Try

                If Not StringExtensions.IsNullOrEmpty(_customerId) Then

                    Me.dms.CreateRecordOnly("custemp")

                    Me.dms.CreateRecordOnly("cusveh")

                    Me.dms.data("custemp", 1, 0, 0) = _customerId

					' The scratch record carries the customer id in attribute 1, and the returned
					' record replaces "cusveh".
					Me.dms.record("cusveh") = Await Me.dms.CallProgAsync("WIN.CUSTOMER.MULTI.VEHICLE.LIST", Me.dms.record("custemp"))

					Dim lngCount As Integer = Me.dms.Dcount("cusveh", 0, 0)
					Dim lngPtr As Integer

					' Reading starts at attribute 3, so a count of 2 or less adds no vehicles;
					' fields 1, 3, 4 and 6 of each attribute fill one vehicle.
					For lngPtr = 3 To lngCount
						Dim cusVeh As New CustomerVehicle

						cusVeh.VRM = Me.dms.data("cusveh", lngPtr, 1, 0)
						cusVeh.Description = Me.dms.data("cusveh", lngPtr, 3, 0)
						cusVeh.ID = Me.dms.data("cusveh", lngPtr, 4, 0)
						cusVeh.MMCode = Me.dms.data("cusveh", lngPtr, 6, 0)

						_customerVehicles.Add(cusVeh)

						cusVeh = Nothing
					Next

				End If

                Me.DmsButton3.Enabled = (_customerVehicles.Count > 0)

            Catch ex As Exception

                WriteDiagnostics("JalriTo.Enquiry.frmEnquiry.GetCustomerVehicles() - Error: " & ex.Message)

            End Try

        End If

    End Function

	Private Async Function PopulateSalesmanAsync() As Task

		If Me.dms.data("Enquiry", 5) <> "" Then

			If Me.dms.RecordExists("Salesman") Then

				' Enquiry field 5 holds the salesman id; an empty field leaves any loaded Salesman
				' record as it is.
				If Me.dms.Id("Salesman") = Me.dms.data("Enquiry", 5) Then
					Return
				End If

			End If

			Await Me.dms.ReadRecordAsync("Salesman", "STAFF", Me.dms.data("Enquiry", 5))

		End If

	End Function

	Private Async Function PopulateHistoryAsync() As Task

		Me.dms.CreateRecordOnly("tmp")
		Me.dms.data("tmp", 1) = _enquiryNo

		Await Me.RptHistory.PopulateCallAsync("WIN.CUSTOMER.ENQUIRY.HISTORY", Me.dms.record("tmp"), False)

	End Function

	Private Async Function DisplayCallHistoryAsync() As Task
		Try
			Me.dms.CreateRecordOnly("tmp")
			Me.dms.data("tmp", 1) = _enquiryNo

			Await Me.RptCallHistory.PopulateCallAsync("WIN.CALL.HISTORY.REPORT", Me.dms.record("tmp"), False)
		Catch ex As Exception
			Me.WriteDiagnostics("Error displaying call history: " & ex.Message)
		End Try
	End Function
	Private Async Function RecordContact() As Task

		' Saves first, so the dialogs below work from the stored enquiry.
		Me.Save(True)

		Dim blnMarketState As Boolean

		' Any value in enquiry field 30 sets the marketing flag passed to the contact dialog.
		If StringExtensions.IsNullOrEmpty(Me.dms.data("Enquiry", 30)) Then
			blnMarketState = False
		Else
			blnMarketState = True
		End If

		Using frm As New frmGdpr(_customerId, False)

			If frm.ShouldIShow Then
				frm.ShowDialog()
			End If

		End Using
		Using frm As New frmRecordCustomerContact(_customerId, blnMarketState, _enquiryNo, Me.dms.data("Enquiry", 5))

			frm.ShowDialog()

		End Using

		Await ReadEnquiryRecordAsync()

		Await PopulateHistoryAsync()

	End Function

End Class
