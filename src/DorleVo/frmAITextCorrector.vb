Imports Com.CalleVio.Dms.Logic

''' <summary>
''' Modal dialog. Save returns OK and leaves the result in CorrectedText; Cancel returns Cancel.
''' </summary>
Public Class frmAITextCorrector
    'Is a fairly simple, but useful "agent-like" AI call
    'Initiate with a text fragment and a "function" (as prompt); the returned (edited) value is put into CorrectedText.
    Public TextToCorrect As String
    Public AIPrompt As String
    Public CorrectedText As String

    Public Sub New(text As String, prompt As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        TextToCorrect = text
        AIPrompt = prompt

        dms.CreateRecordOnly("AITextRequest")
        dms.CreateRecordOnly("AITextResponse")
    End Sub

    Private Sub btnAICorrect_Click(sender As Object, e As EventArgs) Handles btnAICorrect.Click
        ' Field 1 already holds the text, set on Load, so the request carries both text and prompt
        ' before the call.
        dms.DATA("AITextRequest", 2, 0, 0) = AIPrompt
        dms.record("AITextResponse") = dms.callprog("WIN.CHATGPT.TEXT.CORRECTOR", dms.record("AITextRequest"))
        ' The svm, vm and am separators each become a carriage return, so the response reads as
        ' plain lines.
        dms.DATA("AITextResponse", 1, 0, 0) = dms.DATA("AITextResponse", 1, 0, 0).Replace(clsDmsData.svm, vbCr)
        dms.DATA("AITextResponse", 1, 0, 0) = dms.DATA("AITextResponse", 1, 0, 0).Replace(clsDmsData.vm, vbCr)
        dms.DATA("AITextResponse", 1, 0, 0) = dms.DATA("AITextResponse", 1, 0, 0).Replace(clsDmsData.am, vbCr)

        CorrectedText = dms.DATA("AITextResponse", 1, 0, 0)
        ' Save stays disabled until a correction has run, so OK always comes with CorrectedText
        ' set.
        SaveTextButton.Enabled = True
    End Sub

    Private Sub frmAITextCorrector_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.DATA("AITextRequest", 1, 0, 0) = TextToCorrect
        SaveTextButton.Enabled = False
    End Sub

    Private Sub CancelTextButton_Click(sender As Object, e As EventArgs) Handles CancelTextButton.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub SaveTextButton_Click(sender As Object, e As EventArgs) Handles SaveTextButton.Click
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
