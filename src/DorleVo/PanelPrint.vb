' Captures a Windows Forms panel or a DevExpress tab page into a new bitmap and saves a copy under
' the temp documents folder. The control's window receives a message carrying the bitmap's device
' context. Each instance wraps the one control passed to its constructor, so only the matching
' Print method can succeed. The other method throws inside its own handler and returns Nothing, as
' does any failure during capture.
Imports System.Runtime.InteropServices
Imports System.Drawing.Imaging
Imports System.IO
Imports Navigator.Core.Common.Helpers.FolderHelper

Public Class PanelPrint
    Dim _pnl As Panel
    Dim _tp As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' Both paths are fixed when the instance is created, so every instance writes to the same two
    ''' files and each capture overwrites the last.
    ''' </summary>
    Dim _outPnlFile As String = CombinedPath(TempDocsDirectory, "outpnl.bmp")
    Dim _outTpgFile As String = CombinedPath(TempDocsDirectory, "outtpg.bmp")

    ''' <summary>
    ''' lParam is declared as Integer, so option flags are passed as a plain number.
    ''' </summary>
    Public Declare Auto Function SendMessage Lib "user32" (ByVal hWnd As IntPtr, ByVal Msg As Integer, _
        ByVal wParam As IntPtr, ByVal lParam As Integer) As Integer

#Region "Core Functionality"

    ''' <summary>
    ''' Bit flags that can be OR-ed; each value is a distinct power of two.
    ''' </summary>
    Private Enum EDrawingOptions
        PRF_CHECKVISIBLE = &H1
        PRF_NONCLIENT = &H2
        PRF_CLIENT = &H4
        PRF_ERASEBKGND = &H8
        PRF_CHILDREN = &H10
        PRF_OWNED = &H20
    End Enum


#End Region

#Region "Public Functions"

    Public Function PrintPanel() As System.Drawing.Bitmap
        Return DoPanelPrint()
    End Function

    Public Function PrintTabPage() As System.Drawing.Bitmap
        Return DoTabPagePrint()
    End Function

    ''' <summary>
    ''' ByRef would only allow reassigning the caller's variable, which this constructor does not
    ''' do; the reference is kept in _pnl.
    ''' </summary>
    Public Sub New(ByRef Pnl As Panel)
        _pnl = Pnl
    End Sub
    Public Sub New(ByRef Tpg As DevExpress.XtraTab.XtraTabPage)
        _tp = Tpg
    End Sub

    ''' <summary>
    ''' DoPanelPrint rebuilds this field, so read it after PrintPanel to get the path actually
    ''' written.
    ''' </summary>
    Public ReadOnly Property PnlFileName() As String
        Get
            Return _outPnlFile
        End Get
    End Property

    Public ReadOnly Property TpgFileName() As String
        Get
            Return _outTpgFile
        End Get
    End Property

#End Region

    Private Function DoPanelPrint() As System.Drawing.Bitmap
        Try

            Dim b As Bitmap = Nothing
            Dim gr As Graphics = Nothing
            Dim ptr As IntPtr
            ' Keeps every segment except the last one (the file name), then appends
            ' "\outpnl.bmp". For example, "C:\a\b\outpnl.bmp" has 4 parts, keeps "C:", "a" and
            ' "b", and gives "C:\a\b\outpnl.bmp". The field is overwritten, so each call starts from
            ' the previous result.
            Dim path() As String = _outPnlFile.Split("\")
            Dim x As Integer

            x = 0

            _outPnlFile = String.Empty
            For Each itm As String In path
                x += 1
                If (x < path.Length) Then
                    If _outPnlFile.Length > 0 Then
                        _outPnlFile &= "\"
                    End If
                    _outPnlFile &= itm
                End If
            Next

            _outPnlFile &= "\outpnl.bmp"

            If Not IsNothing(_pnl) Then
                Try

                    ' A zero width or height makes the Bitmap constructor throw, which ends in
                    ' Return Nothing.
                    b = New Bitmap(_pnl.DisplayRectangle.Width, _pnl.DisplayRectangle.Height)
                    gr = Graphics.FromImage(b)
                    ' The device context obtained here belongs to the bitmap's Graphics and is
                    ' handed to the panel's window as wParam.
                    ptr = gr.GetHdc
                    SendMessage(_pnl.Handle, &H317, ptr, 54)
                    ' Released before Save so the Graphics no longer holds the bitmap's device
                    ' context.
                    gr.ReleaseHdc(ptr)
                    b.Save(_outPnlFile)
                    gr.Dispose()

                    ' The Graphics is disposed, but the bitmap is returned live and the caller
                    ' must dispose it.
                    Return b
                Catch ex As Exception
                    ' Partly built objects are disposed before rethrowing, so the outer handler
                    ' passes the message to LogError and returns Nothing.
                    If gr IsNot Nothing Then gr.Dispose()
                    If b IsNot Nothing Then b.Dispose()
                    Throw
                End Try
            Else
                Throw New Exception("Object Reference not set (PNL)")
            End If

        Catch ex As Exception
            LogError("DmsGraphicsUtils_DoPanelPrint - Error: " & ex.Message)
            Return Nothing
        End Try

    End Function

    Private Sub LogError(ByVal Msg As String)

    End Sub

    ''' <summary>
    ''' Same steps as DoPanelPrint for the tab page, but _outTpgFile is used as it was set at
    ''' construction.
    ''' </summary>
    Private Function DoTabPagePrint() As System.Drawing.Bitmap
        Try
            Dim bmp As Bitmap = Nothing
            Dim gr As Graphics = Nothing
            Dim ptr As IntPtr
            If Not IsNothing(_tp) Then
                Try
                    bmp = New Bitmap(_tp.DisplayRectangle.Width, _tp.DisplayRectangle.Height)
                    gr = Graphics.FromImage(bmp)
                    ptr = gr.GetHdc
                    SendMessage(_tp.Handle, &H317, ptr, 54)
                    gr.ReleaseHdc(ptr)
                    bmp.Save(_outTpgFile)
                    gr.Dispose()
                    ' The caller owns the returned bitmap and must dispose it.
                    Return bmp
                Catch ex As Exception
                    If gr IsNot Nothing Then gr.Dispose()
                    If bmp IsNot Nothing Then bmp.Dispose()
                    Throw
                End Try
            Else
                Throw New Exception("Object Reference not set (TPG)")
            End If
        Catch ex As Exception
            LogError("DmsGraphicsUtils_DoTabPagePrint - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

End Class
