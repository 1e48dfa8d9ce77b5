' Holds two classes. Marketing gives entry points that each open one form modally, then dispose
' it, and pass any exception message, prefixed with the method's name, to a private
' WriteDiagnostics. PanelPrint takes a snapshot of a DevExpress panel or tab page. It asks the
' control to paint itself into a GDI+ device context through SendMessage, saves the image as a BMP
' in the temp docs folder, and returns it. Build it with one kind of control, call the matching
' Print method, then read the file name property for where the image went.
Imports System.Runtime.InteropServices
Imports DorleVo
Imports DevExpress.XtraEditors
Imports Navigator.Core.Common.Helpers

Public Class Marketing

    Public Sub Test()


    End Sub

    Public Sub ViewMIMETOTestLayer()
        Try
            Dim obj As New frmMimetoMain

            ' ShowDialog blocks until the user closes the form. A form shown modally is not
            ' disposed on close, so the explicit Dispose that follows releases it; the same
            ' pattern repeats in every View method below.
            obj.ShowDialog()
            obj.Dispose()

        Catch ex As Exception

            WriteDiagnostics("JalriTo.Marketing.ViewMIMETOTestLayer - Error: " & ex.Message)

        End Try

    End Sub

    Private Sub WriteDiagnostics(ByVal MsgBox As String)

    End Sub

    Public Sub ViewMIMETOCfg()
        Try
            Dim obj As New frmNewMimetoSetup

            obj.ShowDialog()
            obj.Dispose()

        Catch ex As Exception

            WriteDiagnostics("JalriTo.Marketing.ViewMIMETOCfg - Error: " & ex.Message)

        End Try

    End Sub

    Public Sub ViewCTMTemplates()
        Try
            Dim obj As New frmClickToMailTemplates

            obj.ShowDialog()
            obj.Dispose()

        Catch ex As Exception

            WriteDiagnostics("JalriTo.Marketing.ViewCTMTemplates - Error: " & ex.Message)

        End Try

    End Sub

    Public Sub ViewServiceFollowUp()
        Try
            Dim obj As New frmMarketingServiceFollowUp

            obj.ShowDialog()
            obj.Dispose()

        Catch ex As Exception

            WriteDiagnostics("JalriTo.Marketing.ViewServiceFollowUp - Error: " & ex.Message)

        End Try

    End Sub

    Public Sub ViewNewMarketingCampaigns()
        Try
            Dim obj As New frmNewMarketingCampaign

            obj.ShowDialog()
            obj.Dispose()

        Catch ex As Exception

            WriteDiagnostics("JalriTo.Marketing.ViewMarketingCampaigns - Error: " & ex.Message)

        End Try

    End Sub
    Public Sub ViewNewACMS()
        Try

            Dim obj As New frmNewACMmain

            obj.ShowDialog()
            obj.Dispose()

        Catch ex As Exception

            WriteDiagnostics("JalriTo.Marketing.ViewACMS - Error: " & ex.Message)

        End Try

    End Sub
    Public Sub ViewACMS()
        Try
            Dim obj As New frmAftersalesContactMangagement

            obj.ShowDialog()
            obj.Dispose()

        Catch ex As Exception

            WriteDiagnostics("JalriTo.Marketing.ViewACMS - Error: " & ex.Message)

        End Try

    End Sub

    Public Sub ViewACMSReports()
        Try
            Dim obj As New frmMimetoReports

            obj.ShowDialog()
            obj.Dispose()

        Catch ex As Exception

            WriteDiagnostics("JalriTo.Marketing.ViewACMSReports - Error: " & ex.Message)

        End Try

    End Sub

End Class

Public Class PanelPrint
    ''' <summary>
    ''' Bit flags for the print message's lParam, combined with Or.
    ''' </summary>
    Private Enum EDrawingOptions
        PRF_CHECKVISIBLE = 1 ' Draws only visible windows
        PRF_NONCLIENT = 2 ' Draws the window's border.
        PRF_CLIENT = 4 ' Draws the client area.
        PRF_ERASEBKGND = 8 ' Erases the background before drawing.
        PRF_CHILDREN = 16
        PRF_OWNED = 32
    End Enum

    ''' <summary>
    ''' lParam is declared as Integer so the Or-ed drawing flags can be passed directly; the return
    ''' value is ignored by both callers.
    ''' </summary>
    <DllImport("user32", CharSet:=CharSet.Auto, SetLastError:=True, EntryPoint:="SendMessage")> Public Shared Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As Integer) As Integer
    End Function

    Private _pnl As PanelControl
    Private _tp As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' Both paths are built once per instance, when it is constructed.
    ''' </summary>
    Private _outPnlFile As String = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "outpnl.bmp")
    Private _outTpgFile As String = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, "outtpg.bmp")

    Private Sub WriteDiagnostics(ByVal ex As String)

    End Sub

    Public Function PrintPanel() As Bitmap
        Return DoPanelPrint()
    End Function

    Public Function PrintTabPage() As Bitmap
        Return DoTabPagePrint()
    End Function

    ''' <summary>
    ''' Only the reference is kept. Each constructor fills just one of _pnl and _tp, so calling the
    ''' other Print method makes it take its throw branch and return Nothing.
    ''' </summary>
    Public Sub New(ByRef Pnl As PanelControl)
        _pnl = Pnl
    End Sub

    Public Sub New(ByRef Tpg As DevExpress.XtraTab.XtraTabPage)
        _tp = Tpg
    End Sub

    Public ReadOnly Property PnlFileName As String
        Get
            Return _outPnlFile
        End Get
    End Property

    Public ReadOnly Property TpgFileName As String
        Get
            Return _outTpgFile
        End Get
    End Property

    Private Function DoPanelPrint() As Bitmap
        Dim bmp As Bitmap = Nothing
        Dim g As Graphics = Nothing
        Try
            Dim hDC As IntPtr
            ' Drops the last path segment (the file name) and re-adds it, so C:\A\Docs\outpnl.bmp
            ' stays as it is. PnlFileName shows the rewritten path only after this runs.
            Dim outFiles() As String = _outPnlFile.Split("\"c)
            ' Counts segments so the loop keeps all but the last. A path with no backslash has one
            ' segment, keeps nothing, and ends up as "\outpnl.bmp".
            Dim intCounter As Integer = 0
            ' The field is rebuilt on every call, so repeated calls rewrite it from its previous
            ' value.
            _outPnlFile = String.Empty

            For Each str As String In outFiles
                intCounter += 1
                If intCounter < outFiles.Length Then
                    If _outPnlFile.Length > 0 Then _outPnlFile += "\"
                    _outPnlFile += str
                End If
            Next

            _outPnlFile += "\outpnl.bmp"

            If Not IsNothing(_pnl) Then
                ' Sized from DisplayRectangle. A zero width or height makes the Bitmap constructor
                ' throw, which lands in the Catch and gives Nothing.
                bmp = New Bitmap(_pnl.DisplayRectangle.Width, _pnl.DisplayRectangle.Height)
                g = Graphics.FromImage(bmp)
                ' 16 Or 4 Or 32 Or 2 = 54: children, client area, owned windows and border,
                ' without the visibility check or background erase.
                Dim flags As Integer = EDrawingOptions.PRF_CHILDREN Or EDrawingOptions.PRF_CLIENT Or EDrawingOptions.PRF_OWNED Or EDrawingOptions.PRF_NONCLIENT
                hDC = g.GetHdc()
                ' &H317 is WM_PRINT, which makes the control render itself and, with these flags,
                ' its children into hDC.
                SendMessage(_pnl.Handle, &H317, hDC, flags)
                ' The Graphics is locked while its HDC is held, so it must be released before the
                ' bitmap is saved or the Graphics disposed.
                g.ReleaseHdc(hDC)
                bmp.Save(_outPnlFile)
                g.Dispose()
                ' The caller owns the returned bitmap and must dispose it. Only the Graphics is
                ' released here.
                Return bmp
            Else
                Throw New Exception("Object Reference not set (PNL)")
            End If

        Catch ex As Exception
            ' On failure both objects are disposed so no half-built image escapes, and Nothing is
            ' returned instead of rethrowing.
            If g IsNot Nothing Then g.Dispose()
            If bmp IsNot Nothing Then bmp.Dispose()

            WriteDiagnostics("JalriTo.Marketing.DoPanelPrint - Error: " & ex.Message)

            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Same steps as DoPanelPrint, but it writes to _outTpgFile as built at construction, without
    ''' rewriting the path first.
    ''' </summary>
    Private Function DoTabPagePrint() As Bitmap
        Dim bmp As Bitmap = Nothing
        Dim g As Graphics = Nothing
        Try
            If Not IsNothing(_tp) Then
                bmp = New Bitmap(_tp.DisplayRectangle.Width, _tp.DisplayRectangle.Height)
                g = Graphics.FromImage(bmp)
                Dim flags As Integer = EDrawingOptions.PRF_CHILDREN Or EDrawingOptions.PRF_CLIENT Or EDrawingOptions.PRF_OWNED Or EDrawingOptions.PRF_NONCLIENT
                Dim hDC As IntPtr = g.GetHdc()
                SendMessage(_tp.Handle, &H317, hDC, flags)
                g.ReleaseHdc(hDC)
                bmp.Save(_outTpgFile)
                g.Dispose()
                Return bmp
            Else
                Throw New Exception("Object Reference not set (TPG)")
            End If

        Catch ex As Exception
            If g IsNot Nothing Then g.Dispose()
            If bmp IsNot Nothing Then bmp.Dispose()

            WriteDiagnostics("JalriTo.Marketing.DoTabPagePrint - Error: " & ex.Message)

            Return Nothing
        End Try

    End Function
End Class
