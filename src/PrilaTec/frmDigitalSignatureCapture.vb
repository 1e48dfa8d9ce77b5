' Turns pointer strokes into an off-screen bitmap that the picture box displays, and on Accept
' writes that bitmap to the server and records its name on the job. MouseDown starts a stroke and
' MouseUp ends it. Each MouseMove in between draws one segment and marks the pad as signed.
' ClearPad must run before any drawing, because MouseMove draws into _signature; the constructor
' calls it last, once the picture box has its size.
Imports System.Drawing
Imports System.IO

''' <summary>
''' Takes a customer's signature on the tablet. Accept stores the drawing as a JPEG in the server's
''' signatures folder and puts its file name in value SignatureNo of field 112 of the job's
''' WORKS.DATA record (1 = loan car, 2 = visual inspection, 3 = final acceptance), where
''' JobCard.GetSignatures reads it back for the printed job card. Cancel stores nothing.
''' </summary>
Public Class frmDigitalSignatureCapture
    Inherits TalvoTia.frmDmsBaseTouch

    Private ReadOnly _jobNo As String
    Private ReadOnly _signatureNo As Integer
    Private _signature As Bitmap
    Private _lastPoint As Point
    Private _drawing As Boolean
    Private _signed As Boolean

    Private WithEvents pbSignature As PictureBox
    Private WithEvents btnAccept As Button
    Private WithEvents btnClear As Button
    Private WithEvents btnCancel As Button
    Private lblName As Label

    Public Sub New(CustomerName As String, JobNo As String, SignatureNo As Integer)
        _jobNo = JobNo
        _signatureNo = SignatureNo

        lblName = New Label With {.Text = "Signed by: " & CustomerName, .Location = New Point(12, 12), .AutoSize = True, .Font = New Font("Segoe UI Light", 14.0!)}
        pbSignature = New PictureBox With {.Location = New Point(12, 50), .Size = New Size(760, 300), .BorderStyle = BorderStyle.FixedSingle, .BackColor = Color.White}
        btnClear = New Button With {.Text = "Clear", .Location = New Point(12, 365), .Size = New Size(150, 45)}
        btnCancel = New Button With {.Text = "Cancel", .Location = New Point(462, 365), .Size = New Size(150, 45)}
        btnAccept = New Button With {.Text = "Accept", .Location = New Point(622, 365), .Size = New Size(150, 45)}
        Me.Controls.AddRange(New Control() {lblName, pbSignature, btnClear, btnCancel, btnAccept})
        Me.ClientSize = New Size(784, 422)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = "Signature"
        ClearPad()
    End Sub

    Private Sub ClearPad()
        ' The bitmap takes the picture box's 760 x 300 size, so pointer coordinates map one-to-one
        ' onto bitmap pixels. A fresh bitmap and a reset _signed mean Accept refuses until a new
        ' stroke is drawn.
        _signature = New Bitmap(pbSignature.Width, pbSignature.Height)
        Using g As Graphics = Graphics.FromImage(_signature)
            g.Clear(Color.White)
        End Using
        pbSignature.Image = _signature
        _signed = False
    End Sub

    Private Sub pbSignature_MouseDown(sender As Object, e As MouseEventArgs) Handles pbSignature.MouseDown
        _drawing = True
        _lastPoint = e.Location
    End Sub

    Private Sub pbSignature_MouseMove(sender As Object, e As MouseEventArgs) Handles pbSignature.MouseMove
        ' Moves made without a pressed button are ignored, since _drawing is True only between
        ' MouseDown and MouseUp.
        If Not _drawing Then Exit Sub
        Using g As Graphics = Graphics.FromImage(_signature), pen As New Pen(Color.Black, 3)
            ' Each segment joins the previous point to the current one, so a stroke is a chain of
            ' 3-pixel lines. A click with no movement draws nothing and leaves _signed False.
            g.DrawLine(pen, _lastPoint, e.Location)
        End Using
        _lastPoint = e.Location
        _signed = True
        ' The line goes into the bitmap, not onto the control, so the picture box must be
        ' invalidated to repaint and show it.
        pbSignature.Invalidate()
    End Sub

    Private Sub pbSignature_MouseUp(sender As Object, e As MouseEventArgs) Handles pbSignature.MouseUp
        _drawing = False
    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        ClearPad()
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        Try
            ' _signed becomes True only after at least one segment has been drawn since the last
            ' clear.
            If Not _signed Then
                DorleVo.clsDmsData.DmsMsgbox("Please sign before accepting.", MsgBoxStyle.Exclamation, "Signature")
                Exit Sub
            End If
            SaveSignature()
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ' On an error the form stays open and DialogResult stays unset, so the user can retry
            ' or cancel.
            WriteDiagnostics("frmDigitalSignatureCapture.vb_btnAccept_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The file is named after the job and the signature number, e.g. 12345_3.jpg, so signing
    ''' again replaces the earlier signature of the same kind.
    ''' </summary>
    Private Sub SaveSignature()
        Dim fileName As String = _jobNo & "_" & _signatureNo & ".jpg"
        Using ms As New MemoryStream
            ' The image is encoded into memory so its bytes can be handed to dms.WriteFile.
            _signature.Save(ms, Imaging.ImageFormat.Jpeg)
            dms.WriteFile(Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.ServerSignaturesDirectory, fileName), ms.ToArray())
        End Using

        ' The image file is already written at this point. If reading, setting or writing the
        ' record fails, the file is left on the server without being referenced.
        dms.createrecord("SignJob", "WORKS.DATA", _jobNo, DorleVo.clsDmsData.ReadAction.ReadLockRecord)
        dms.data("SignJob", 112, _signatureNo, 0) = fileName
        dms.WriteRecord("SignJob")
    End Sub
End Class
