' Scales the editor's font up when the primary screen is wider than 1920 pixels, in proportion to
' a 1366-pixel width, and applies it to both the control and its appearance settings.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Drawing

Public Class DerivedLookup
	Inherits AbstractLookup

	''' <summary>
	''' True while the handler assigns the new font, so the FontChanged event raised by that
	''' assignment returns at once instead of scaling again.
	''' </summary>
	Private rescaling As Boolean

	Private Sub DerivedLookup_FontChanged(sender As Object, e As EventArgs) Handles Me.FontChanged
		If rescaling Then Return

		Dim screenResolutionWidth As Integer = Screen.PrimaryScreen.Bounds.Width
		If screenResolutionWidth > 1920 Then

			Dim myFont As System.Drawing.Font
			Dim fontResize As Single
			fontResize = Me.Font.Size * (screenResolutionWidth / 1366)
			' For example, width 2560 and size 9 give 9 × 2560 / 1366 ≈ 16.87, which is used as the
			' new size.
			myFont = New System.Drawing.Font(Me.Font.FontFamily, fontResize, FontStyle.Regular)
			rescaling = True
			Try
				Me.Font = myFont
				Me.Properties.Appearance.Font = myFont
			Finally
				rescaling = False
			End Try
		End If
	End Sub

#Region "Derived class methods examples"

	Public Function FindItem(text As String, partialSearch As Boolean, startIndex As Integer) As Integer

	End Function

#End Region


End Class
