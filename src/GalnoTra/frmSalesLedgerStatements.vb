' Prints or emails sales-ledger customer statements for the nominal categories the user ticks. On
' load, the form lists the categories from a profile table in a checkable grid and creates a
' "Details" record. That record collects the company number, the check-box flags, the ticked
' categories and the range fields, and is passed to the WIN.SL.STATEMENTS program, which returns
' the accounts to process. For each account, the statement is emailed (to the account's address,
' or to every address on its mailing list) or printed, and its outstanding invoices may follow the
' same route. The print button runs this work on a background thread, and UpdateLabel and Invoke
' send label updates and the final Close back to the UI thread.
Imports TalvoTia
Imports DorleVo
Imports DmsObjects

Public Class frmSalesLedgerStatements

	Const _CLSID As String = "GalnoTra.frmSalesLedgerStatements"

	''' <summary>
	''' Creates the Details record after populate, and stores the company number in its field 2.
	''' </summary>
	Private Sub frmSalesLedgerStatements_Load(sender As Object, e As EventArgs) Handles MyBase.Load

		populate()
		dms.CreateRecordOnly("Details")
		dms.data("Details", 2, 0, 0) = dmsuser.CompanyNo

	End Sub

	''' <summary>
	''' Runs the account selection with Details as it stands, then emails every account's statement
	''' five times over. Accounts with no address in field 3 get no statement, but their copy
	''' invoices are still fetched through GetDocument.
	''' </summary>
	Private Sub TestEmail()
		lblStatus.Text = "Generating Test Data for Statements "

		Dim iListCtr, iNumAccounts As Integer
		Dim f As Functions

		dms.CreateRecordOnly("AccountList")
		dms.record("AccountList") = dms.CallProg("WIN.SL.STATEMENTS", dms.record("Details"))
		' In AccountList, each value position is one account: field 2 is the account code, field 3
		' the email address, field 4 the subject text, and field 5 the copy-invoice flag.
		iNumAccounts = dms.Dcount("AccountList", 2, 0)

		f = New Functions
		' The StatementEmail text, with its VM marks turned into carriage returns, is the sixth
		' argument of every EmailDocument call.
		dms.createrecord("StatementEmail", "PARAMETERS", "SL.STATEMENT.EMAIL." & dmsuser.CompanyNo, clsDmsData.ReadAction.Read)

		For iPass As Integer = 1 To 5
			For iListCtr = 1 To iNumAccounts
				Try
					' tmp holds the account code and Details field 1 as two values of field 1, and
					' its StringVal is the SLSTATEMENT document key.
					dms.CreateRecordOnly("tmp")
					dms.data("tmp", 1, 1, 0) = dms.data("AccountList", 2, iListCtr, 0)
					dms.data("tmp", 1, 2, 0) = dms.data("Details", 1, 0, 0)

					lblStatus.Text = "Emailing Statement " & iListCtr & " of " & iNumAccounts

					If dms.data("AccountList", 3, iListCtr, 0) <> "" Then
						WriteDiagnostics("Emailing statement to " & dms.data("AccountList", 3, iListCtr, 0), Nothing)
						f.EmailDocument("SLSTATEMENT", dms.record("tmp").StringVal, dmsuser.BranchNo, dms.data("AccountList", 3, iListCtr, 0), "Account Statement for " & dms.data("AccountList", 4, iListCtr, 0),
										dms.record("StatementEmail").StringVal.Replace(clsDmsData.VM, vbCr), True, "")
					End If

					If dms.data("AccountList", 5, iListCtr, 0) <> "" Then
						WriteDiagnostics("Copy Invoices", Nothing)
						' Rebuilds tmp with the account code and Details field 1 as separate
						' fields, which is the input WIN.SL.OUTSTANDING.INVOICES takes. This
						' replaces the statement key, so the statement has to be sent first.
						dms.CreateRecordOnly("tmp")
						dms.data("tmp", 1, 0, 0) = dms.data("AccountList", 2, iListCtr, 0)
						dms.data("tmp", 2, 0, 0) = dms.data("Details", 1, 0, 0)

						dms.CreateRecordOnly("InvoiceList")
						dms.record("InvoiceList") = dms.CallProg("WIN.SL.OUTSTANDING.INVOICES", dms.record("tmp"))
						Dim iNumInvoice As Integer = dms.Dcount("InvoiceList", 2, 0)

						For ctr = 1 To iNumInvoice
							lblStatus.Text = "Printing Copy Invoices  " & ctr & " of " & iNumInvoice
							WriteDiagnostics(lblStatus.Text, Nothing)

							If dms.data("AccountList", 3, iListCtr, 0) <> "" Then
								f.EmailDocument("INVOICE", dms.data("InvoiceList", 2, ctr, 0), dmsuser.BranchNo, dms.data("AccountList", 3, iListCtr, 0), "Invoice No: " & dms.data("InvoiceList", 2, ctr, 0),
												dms.record("StatementEmail").StringVal.Replace(clsDmsData.VM, vbCr), True, "")
								WriteDiagnostics("Emailing invoice to " & dms.data("AccountList", 3, iListCtr, 0), Nothing)
							Else
								f.GetDocument("INVOICE", dms.data("InvoiceList", 2, ctr, 0), False, dmsuser.BranchNo, False, 5, 1, True)
							End If
						Next
					End If

				Catch ex As Exception
					' The try block wraps a single account, so a failure is logged and the loop
					' moves on to the next account.
					LogException(New DmsNavigatorException("Error in Send Email Statements", ex))
				End Try

			Next
		Next
	End Sub
	''' <summary>
	''' Loads the category names from field 1 of SL.NOMINAL.CATEGORY and shows one grid row per
	''' value. For example, three categories give rows numbered "1", "2" and "3", all unchecked.
	''' Grid row i matches value i of slcats, and SendStatements depends on that.
	''' </summary>
	Private Sub populate()
		Try
			Dim iRow As Integer

			dms.createrecord("slcats", "PROFILE.TABLES", "SL.NOMINAL.CATEGORY", clsDmsData.ReadAction.Read)
			Dim iSelections As Integer = dms.Dcount("slcats", 1, 0)


			With DmsTable1

				.Checked = True
				.AllowMultiSelect = False
				.ClearTable()
				.Cols = 2


				.ColHeaderDesc(1) = "#"
				.ColWidth(1) = 30

				.ColHeaderDesc(2) = "Nominal Category"
				.ColWidth(2) = 100


				For iRow = 1 To iSelections
					' Field 2 of slcats holds one flag per category, kept in step with field 1.
					dms.data("slcats", 2, iRow, 0) = "0"
					.AddRow(New String() {CStr(iRow), dms.data("slcats", 1, iRow, 0)}, False, False)
					.RowChecked(iRow) = False
				Next
			End With

		Catch ex As Exception
			' An error is only logged here, so the grid may be left partly filled.
			WriteDiagnostics("GalnoTra.populate() - Error: " & ex.Message, Nothing)
		End Try

	End Sub

	Private Sub SendStatements()

		UpdateLabel(lblStatus, "Selecting Accounts for Statements")
		Dim iListCtr, iNumAccounts As Integer
		Dim f As Functions
		Dim s As String

		dms.CreateRecordOnly("AccountList")

		' Copies the row checks into slcats field 2 as "1" or "0". For example, categories A, B
		' and C with only B ticked give the flags 0, 1, 0, lined up with the names in field 1.
		For iListCtr = 1 To dms.Dcount("slcats", 1, 0)
			If DmsTable1.RowChecked(iListCtr) Then
				dms.data("slcats", 2, iListCtr, 0) = "1"
			Else
				dms.data("slcats", 2, iListCtr, 0) = "0"
			End If
		Next

		' Value 0 copies whole fields, so Details field 7 gets every category name and field 8
		' every matching flag.
		dms.data("Details", 7, 0, 0) = dms.data("slcats", 1, 0, 0)
		dms.data("Details", 8, 0, 0) = dms.data("slcats", 2, 0, 0)
		dms.data("Details", 5, 0, 0) = dms.data("range", 1, 0, 0)
		dms.data("Details", 6, 0, 0) = dms.data("range", 2, 0, 0)
		dms.record("AccountList") = dms.CallProg("WIN.SL.STATEMENTS", dms.record("Details"))
		iNumAccounts = dms.Dcount("AccountList", 2, 0)

		f = New Functions
		dms.createrecord("StatementEmail", "PARAMETERS", "SL.STATEMENT.EMAIL." & dmsuser.CompanyNo, clsDmsData.ReadAction.Read)


		For iListCtr = 1 To iNumAccounts
			Try
				dms.CreateRecordOnly("tmp")
				dms.data("tmp", 1, 1, 0) = dms.data("AccountList", 2, iListCtr, 0)
				dms.data("tmp", 1, 2, 0) = dms.data("Details", 1, 0, 0)

				s = "Printing Statement " & iListCtr & " of " & iNumAccounts
				UpdateLabel(lblStatus, s)

				' When the account has an address, its mailing-list record is read. A "1" in field
				' 2 sends the document to each address in field 1 of that list instead of the
				' account address. When there is no address, the statement is printed, and the
				' last GetDocument argument is the inverse of DmsCheckBox2.
				If dms.data("AccountList", 3, iListCtr, 0) <> "" Then
					dms.createrecord("SMList", "SALES.LEDGER", "STATEMENTS.REMINDERS.MAILING.LIST." & dms.data("AccountList", 2, iListCtr, 0), clsDmsData.ReadAction.Read)
					If dms.data("SMList", 2, 0, 0) = "1" Then
						For i = 1 To dms.Dcount("SMList", 1, 0)
							WriteDiagnostics("Emailing statement to " & dms.data("SMList", 1, i, 0), Nothing)
							f.EmailDocument("SLSTATEMENT", dms.record("tmp").StringVal, dmsuser.BranchNo, dms.data("SMList", 1, i, 0), "Account Statement for " & dms.data("AccountList", 4, iListCtr, 0),
									dms.record("StatementEmail").StringVal.Replace(clsDmsData.VM, vbCr), True, TalvoTia.frmDmsBase.dmsuser.Email)
						Next
					Else
						WriteDiagnostics("Emailing statement to " & dms.data("AccountList", 3, iListCtr, 0), Nothing)
						f.EmailDocument("SLSTATEMENT", dms.record("tmp").StringVal, dmsuser.BranchNo, dms.data("AccountList", 3, iListCtr, 0), "Account Statement for " & dms.data("AccountList", 4, iListCtr, 0),
									dms.record("StatementEmail").StringVal.Replace(clsDmsData.VM, vbCr), True, TalvoTia.frmDmsBase.dmsuser.Email)
					End If
				Else
					'Print
					f.GetDocument("SLSTATEMENT", dms.record("tmp").StringVal, False, dmsuser.BranchNo, False, 5, 1, Not DmsCheckBox2.Checked)
				End If

				If dms.data("AccountList", 5, iListCtr, 0) <> "" Then
					WriteDiagnostics("Copy Invoices", Nothing)
					dms.CreateRecordOnly("tmp")
					dms.data("tmp", 1, 0, 0) = dms.data("AccountList", 2, iListCtr, 0)
					dms.data("tmp", 2, 0, 0) = dms.data("Details", 1, 0, 0)

					dms.CreateRecordOnly("InvoiceList")
					dms.record("InvoiceList") = dms.CallProg("WIN.SL.OUTSTANDING.INVOICES", dms.record("tmp"))
					Dim iNumInvoice As Integer = dms.Dcount("InvoiceList", 2, 0)

					For ctr = 1 To iNumInvoice
						s = "Printing Copy Invoices  " & ctr & " of " & iNumInvoice
						UpdateLabel(lblStatus, s)
						WriteDiagnostics(s, Nothing)

						If dms.data("AccountList", 3, iListCtr, 0) <> "" Then
							' The mailing list is read again for every invoice, so the same
							' routing rule applies as for the statement.
							dms.createrecord("SMList", "SALES.LEDGER", "STATEMENTS.REMINDERS.MAILING.LIST." & dms.data("AccountList", 2, iListCtr, 0), clsDmsData.ReadAction.Read)
							If dms.data("SMList", 2, 0, 0) = "1" Then
								For i = 1 To dms.Dcount("SMList", 1, 0)
									f.EmailDocument("INVOICE", dms.data("InvoiceList", 2, ctr, 0), dmsuser.BranchNo, dms.data("SMList", 1, i, 0), "Invoice No: " & dms.data("InvoiceList", 2, ctr, 0),
									dms.record("StatementEmail").StringVal.Replace(clsDmsData.VM, vbCr), True, TalvoTia.frmDmsBase.dmsuser.Email)
									WriteDiagnostics("Emailing invoice to " & dms.data("SMList", 1, i, 0), Nothing)
								Next
							Else
								f.EmailDocument("INVOICE", dms.data("InvoiceList", 2, ctr, 0), dmsuser.BranchNo, dms.data("AccountList", 3, iListCtr, 0), "Invoice No: " & dms.data("InvoiceList", 2, ctr, 0),
											   dms.record("StatementEmail").StringVal.Replace(clsDmsData.VM, vbCr), True, TalvoTia.frmDmsBase.dmsuser.Email)
								WriteDiagnostics("Emailing invoice to " & dms.data("AccountList", 3, iListCtr, 0), Nothing)
							End If
						Else
							f.GetDocument("INVOICE", dms.data("InvoiceList", 2, ctr, 0), False, dmsuser.BranchNo, False, 5, 1, Not DmsCheckBox2.Checked)
						End If
					Next
				End If


				'Realease memory
				GC.WaitForPendingFinalizers()
				' Runs once per account, whether the documents were emailed or printed.
				GC.Collect()
			Catch ex As Exception
				' Reports the failing account and lets the loop go on to the next one.
				clsDmsData.DmsMsgbox("Fatal Error generating statement: " & ex.Message, MsgBoxStyle.Critical, "Please Check Account")
			End Try
		Next

		WriteDiagnostics("Finished Printing/Emailing", Nothing)
		' SendStatements runs under Task.Run, so Close has to be sent to the form's own thread.
		If Me.InvokeRequired Then
			Me.Invoke(New MethodInvoker(Sub() Me.Close()))
		Else
			Me.Close()
		End If


	End Sub

	''' <summary>
	''' When called from another thread, the method invokes itself on the label's thread. That
	''' second call finds InvokeRequired false and sets the text, and Invoke waits until it has
	''' finished.
	''' </summary>
	Private Sub UpdateLabel(lbl As DmsLabel, text As String)

		If lbl.InvokeRequired Then
			lbl.Invoke(New MethodInvoker(Sub() UpdateLabel(lbl, text)))
		Else
			lbl.Text = text
		End If
	End Sub

	''' <summary>
	''' Stores 1 or 0 as an integer in Details field 3, which WIN.SL.STATEMENTS receives.
	''' </summary>
	Private Sub DmsCheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox1.CheckedChanged
		If DmsCheckBox1.Checked Then
			dms.data("Details", 3, 0, 0) = 1
		Else
			dms.data("Details", 3, 0, 0) = 0
		End If
	End Sub
	''' <summary>
	''' Sets Details field 4. SendStatements also reads this box directly to choose the last
	''' GetDocument argument.
	''' </summary>
	Private Sub DmsCheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox2.CheckedChanged
		If DmsCheckBox2.Checked Then
			dms.data("Details", 4, 0, 0) = 1
		Else
			dms.data("Details", 4, 0, 0) = 0
		End If
	End Sub

	''' <summary>
	''' Writes the same Details field 4 as DmsCheckBox2, so whichever box changed last sets the
	''' value.
	''' </summary>
	Private Sub DmsCheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox3.CheckedChanged
		If DmsCheckBox3.Checked Then
			dms.data("Details", 4, 0, 0) = 1
		Else
			dms.data("Details", 4, 0, 0) = 0
		End If
	End Sub

	''' <summary>
	''' The button stays disabled while the work runs, so a second run cannot start. Only exceptions
	''' raised outside the per-account try block reach this catch, for example from the account
	''' selection. Await returns to the UI thread, so Finally re-enables the button there.
	''' </summary>
	Private Async Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
		btnPrint.Enabled = False

		UpdateLabel(lblStatus, "Processing Statements...")

		' Run SendStatements on a background thread and wait until it completes
		Try
			Await Task.Run(Sub() SendStatements())
		Catch ex As Exception
			LogException(New DmsNavigatorException("Error in Send Statements", ex))
			UpdateLabel(lblStatus, "Error generating statements")
			clsDmsData.DmsMsgbox("Fatal Error generating statements: " & ex.Message, MsgBoxStyle.Critical, "Statements")
		Finally
			btnPrint.Enabled = True
		End Try
	End Sub

End Class
