Imports System.Drawing.Printing

''' <summary>
''' Lists the installed printers and returns the one picked in PrinterName. The printer passed to
''' New is selected at start and is kept when the dialog is cancelled.
''' </summary>
Public Class frmChoosePrinter

    Private _printerName As String

    Public Sub New(ByVal CurrentPrinter As String)
        InitializeComponent()
        _printerName = CurrentPrinter
    End Sub

    Public ReadOnly Property PrinterName() As String
        Get
            Return _printerName
        End Get
    End Property

    Private Sub frmChoosePrinter_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try
            lstPrinters.Items.Clear()
            For Each p As String In PrinterSettings.InstalledPrinters
                lstPrinters.Items.Add(p)
            Next
            lstPrinters.SelectedIndex = lstPrinters.Items.IndexOf(_printerName)
        Catch ex As Exception
            LogError("frmChoosePrinter_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click, lstPrinters.DoubleClick
        If lstPrinters.SelectedIndex >= 0 Then _printerName = CStr(lstPrinters.SelectedItem)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
