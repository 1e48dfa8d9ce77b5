Imports DorleVo

Partial Public Class frmDmsTelephoneCalls
	Inherits TalvoTia.frmDmsBase

#Region "Enums"

	''' <summary>
	''' Values are 1-based field positions in a call record, so existing numbers must not shift;
	''' mimeto_id is field 20.
	''' </summary>
	Public Enum CallItemFields
		customer_number = 1
		folllow_up_type = 2
		customer_name = 3
		customer_telephone_number = 4
		customer_mobile_number = 5
		customer_address = 6
		additional_notes = 7
		spare_one = 8
		vehicle_reg = 9
		vehicle_model_codes = 10
		vehicle_mileage = 11
		call_status = 12
		call_notes = 13
		rej_notes = 14
		book_ref = 15
		resch_date = 16
		flag_rejected = 17
		flag_call_complete = 18
		customer_email_address = 19
		mimeto_id = 20 'MIMETO ID
	End Enum

#End Region

End Class
