' Shows a text log of the contacts to be processed for one contact method. The form is built with
' a Collection of MimetoItem, and MethodDesc must be set before it loads, because SetupUI runs
' from the Load event and uses that code to pick which customer value to print. Updates stores a
' string split on attribute marks and returns it joined on the same mark.
Imports System.Text

Imports DorleVo

Public Class frmMimetoProgress

#Region "Variables"

    Private _updateData() As String
	Private _itemCol As Collection
	Public MethodDesc As String

#End Region

#Region "New"

	Public Sub New()
		InitializeComponent()
		MethodDesc = String.Empty
	End Sub

	''' <summary>
	''' Items must be MimetoItem, or the cast in SetupUI fails. A VB Collection is 1-based, so the loop
	''' runs from 1 to Count.
	''' </summary>
	Public Sub New(ByVal DataCollection As Collection)
		InitializeComponent()
		MethodDesc = String.Empty
		_itemCol = DataCollection
	End Sub

#End Region

#Region "Properties"

	Public Property Updates As String
		Get
			Return String.Join(clsDmsData.AM, _updateData)
		End Get
		Set(ByVal value As String)
			_updateData = value.Split(clsDmsData.AM)
		End Set
	End Property

#End Region

#Region "Events"

	Private Sub frmMimetoProgress_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
		Try
			SetupUI()
		Catch ex As Exception
			WriteDiagnostics("JalriTo.frmMimetoProgress.frmMimetoProgress_Load - Error: " & ex.Message)
		End Try
	End Sub

#End Region

#Region "Subs And Functions"

	Private Sub SetupUI()
		Try
			Dim sT As New StringBuilder
			Dim sValue As String = String.Empty
			txtData.Text = "Processing contacts by method: " & MethodDesc & vbCrLf
			For iRow As Integer = 1 To _itemCol.Count
				Dim cItem = CType(_itemCol.Item(iRow), MimetoItem)
				' E, S, L and T choose email, mobile, address or home phone, and A prints nothing.
				' Any other code leaves sValue as it was set for the previous item, or empty for
				' the first item.
				Select Case MethodDesc
					Case "E"
						sValue = cItem.customerEmailAddress

					Case "S"
						sValue = cItem.customerMobileNumber

					Case "L"
						sValue = cItem.customerFullAddress(", ")

					Case "T"
						sValue = cItem.customerHomeTelephoneNumber

					Case "A"
						sValue = String.Empty

				End Select
				' The header already ends in vbCrLf, so this leading break puts a blank line
				' before the first entry. Lines build up in the StringBuilder and reach txtData in
				' one call after the loop.
				sT.Append(vbCrLf & "Contact with " & cItem.customerFullName & " using " & sValue)
			Next
			txtData.AppendText(sT.ToString)
		Catch ex As Exception
			WriteDiagnostics("JalriTo.frmMimetoProgress.SetupUI - Error: " & ex.Message)
		End Try
	End Sub

#End Region

End Class
