' Opens the VAT return dialog. If the database reports no MTD licence, a registration check dialog
' is shown first.
Imports DorleVo
Imports Navigator.Plugins.Win.Hmrc.Controls
Imports Navigator.Plugins.Win.Hmrc.Views

Public Class VatReturn

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Open the Vat Return module
    ''' </summary>
    Public Sub Display()
        If Not New clsDmsData().HasLicenceFromDb("MTD") Then
            Using form As FrmMtdRegistrationCheck = New FrmMtdRegistrationCheck()
                form.ShowDialog()
            End Using
        End If

        ' Runs whether or not the check was shown, and only after that dialog closes.
        Using vr As New frmVatReturn
            vr.ShowDialog()
        End Using
    End Sub

End Class
