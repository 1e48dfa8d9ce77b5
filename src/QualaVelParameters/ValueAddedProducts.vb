' Opens a modal registration form for a value-added product chosen by a type key and confirms
' success with a message box. SetupProduct is the interface entry point and passes the key to
' DisplayProductForm. Both methods catch exceptions and report them in a message box rather than
' passing them on. VehicleFactoryOption is a plain holder whose values, prices included, are all
' strings.
Imports System.Windows.Forms
Imports DmsObjects
Public Class ValueAddedProducts
    Implements iValueAddedProducts


    Public Sub DisplayProductForm(ByVal productType As String)
        Try
            ' Only the exact keys RACASSURANT and GARDX open a form. Any other key gets the
            ' not-found message.
            Select Case productType
                Case "RACASSURANT"
                    Dim frmForm As Form = New frmCreateRACAssurantProduct
                    frmForm.ShowDialog()

                    ' The result is read after ShowDialog returns, so success is only reported
                    ' when the form closed itself with OK. The form is disposed explicitly because
                    ' a dialog is not disposed when it closes.
                    If frmForm.DialogResult = DialogResult.OK Then
                        MsgBox("Product successfully registered!", MsgBoxStyle.Information)
                    End If
                    frmForm.Dispose()

                Case "GARDX"
                    Dim frmForm As Form = New frmCreateGardXProduct
                    frmForm.ShowDialog()

                    If frmForm.DialogResult = DialogResult.OK Then
                        MsgBox("Product successfully registered!", MsgBoxStyle.Information)
                    End If
                    frmForm.Dispose()


                Case Else
                    MsgBox(productType + " not found! Please contact helpdesk about setting up a new VAP", MsgBoxStyle.Information)
            End Select

        Catch ex As Exception
            MsgBox("Error: " + ex.Message)
        End Try
    End Sub

    Public Sub SetupProduct(ByVal productType As String) Implements iValueAddedProducts.SetupProduct
        Try
            DisplayProductForm(productType)
        Catch ex As Exception
            MsgBox("Error calling product form! Error Message: " + ex.Message, MsgBoxStyle.Information)
        End Try

    End Sub

    Public Sub RegisterProduct(record As PrideRel.DynamicArray) Implements iValueAddedProducts.RegisterProduct
    End Sub
End Class
Public Class VehicleFactoryOption
    Public Property Description As String
    Public Property Retail As String
    Public Property Discount As String
    Public Property Cost As String
    Public Property Code As String
    Public Property ZeroRated As String
End Class
