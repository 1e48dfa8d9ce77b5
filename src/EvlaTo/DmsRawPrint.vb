' Sends raw bytes or strings straight to a Windows print queue through the winspool spooler API,
' declaring the RAW data type so the spooler passes data through unchanged. An instance keeps one
' target queue name in szPrinterName: the constructor sets it to the invoice printer from
' persistent settings, and the Select methods or ChoosePrinter replace it before printing.
' SendStringToPrinter copies text into unmanaged ANSI memory and hands it to the shared
' SendBytesToPrinter. SendBytesToPrinter opens the printer, starts a document and a page, writes
' the buffer, then ends the page and the document and closes the handle in reverse order. Errors
' are logged through frmDmsBase.LogError rather than thrown.
Imports System.Runtime.InteropServices

Public Class DmsRawPrint
    ''' <summary>
    ''' Queue name read by SendStringToPrinter; written by the constructor, SelectPrinter and
    ''' ChoosePrinter.
    ''' </summary>
    Dim szPrinterName As String

#Region "DllImports"
''' <summary>
''' Opens a handle to the named queue; callers pass IntPtr.Zero for pd to use default settings, and
''' a successful open must be paired with ClosePrinter.
''' </summary>
<DllImport("winspool.Drv",
            EntryPoint:="OpenPrinterW",
            SetLastError:=True,
            CharSet:=CharSet.Unicode,
            ExactSpelling:=True,
            CallingConvention:=CallingConvention.StdCall)>
                Public Shared Function OpenPrinter(
                                                    ByVal src As String,
                                                    ByRef hPrinter As IntPtr,
                                                    ByVal pd As IntPtr) As Boolean
End Function

    <DllImport("winspool.Drv",
                EntryPoint:="ClosePrinter",
                SetLastError:=True,
                CharSet:=CharSet.Unicode,
                ExactSpelling:=True,
                CallingConvention:=CallingConvention.StdCall)>
                    Public Shared Function ClosePrinter(
                                                            ByVal hPrinter As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' With level 1 the spooler reads pDI as the three-pointer DOCINFOW layout declared below.
    ''' </summary>
    <DllImport("winspool.Drv",
                EntryPoint:="StartDocPrinterW",
                SetLastError:=True,
                CharSet:=CharSet.Unicode,
                ExactSpelling:=True,
                CallingConvention:=CallingConvention.StdCall)>
                    Public Shared Function StartDocPrinter(
                                                            ByVal hPrinter As IntPtr,
                                                            ByVal level As Int32,
                                                            ByRef pDI As DOCINFOW) As Boolean
    End Function

    <DllImport("winspool.Drv",
                EntryPoint:="EndDocPrinter",
                SetLastError:=True,
                CharSet:=CharSet.Unicode,
                ExactSpelling:=True,
                CallingConvention:=CallingConvention.StdCall)>
                    Public Shared Function EndDocPrinter(
                                                            ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.Drv",
                EntryPoint:="StartPagePrinter",
                SetLastError:=True,
                CharSet:=CharSet.Unicode,
                ExactSpelling:=True,
                CallingConvention:=CallingConvention.StdCall)>
                    Public Shared Function StartPagePrinter(
                                                            ByVal hPrinter As IntPtr) As Boolean
    End Function

    <DllImport("winspool.Drv",
                EntryPoint:="EndPagePrinter",
                SetLastError:=True,
                CharSet:=CharSet.Unicode,
                ExactSpelling:=True,
                CallingConvention:=CallingConvention.StdCall)>
                    Public Shared Function EndPagePrinter(
                                                            ByVal hPrinter As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' On return dwWritten holds the number of bytes the spooler accepted; SendBytesToPrinter uses
    ''' only the Boolean result.
    ''' </summary>
    <DllImport("winspool.Drv",
                EntryPoint:="WritePrinter",
                SetLastError:=True,
                CharSet:=CharSet.Unicode,
                ExactSpelling:=True,
                CallingConvention:=CallingConvention.StdCall)>
                    Public Shared Function WritePrinter(
                                                        ByVal hPrinter As IntPtr,
                                                        ByVal pBytes As IntPtr,
                                                        ByVal dwCount As Int32,
                                                        ByRef dwWritten As Int32) As Boolean
    End Function
#End Region

    ''' <summary>
    ''' Sequential Unicode layout of three string pointers is what StartDocPrinter expects at level
    ''' 1, so the field order must stay as declared; pOutputFile left as Nothing sends the job to
    ''' the queue rather than to a file.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Unicode)>
    Public Structure DOCINFOW
        <MarshalAs(UnmanagedType.LPWStr)> Public pDocName As String
        <MarshalAs(UnmanagedType.LPWStr)> Public pOutputFile As String
        <MarshalAs(UnmanagedType.LPWStr)> Public pDataType As String
    End Structure

    ''' <summary>
    ''' The caller owns pBytes, which must point to at least dwCount bytes of unmanaged memory, and
    ''' frees it afterwards. The result is True only when WritePrinter reports success.
    ''' </summary>
    Public Shared Function SendBytesToPrinter(szPrinterName As String, ByVal pBytes As IntPtr, ByVal dwCount As Int32) As Boolean

        Dim hPrinter As New IntPtr
        Dim di As New DOCINFOW
        Dim dwWritten As Int32
        Try
            di.pDocName = "DMS Print"
            ' RAW makes the spooler forward the bytes untouched, so the data must already be in
            ' the printer's own command language.
            di.pDataType = "RAW"

        Catch ex As Exception
            frmDmsBase.LogError("DmsRawPrint_SendBytesToPrinter - Error: " & ex.Message)
        End Try
        Dim bSuccess As Boolean = False

        Try
            ' Each End or Close call sits inside the If of its matching Start or Open, so teardown
            ' runs only for the steps that succeeded, in reverse order.
            If OpenPrinter(szPrinterName, hPrinter, IntPtr.Zero) Then
                If StartDocPrinter(hPrinter, 1, di) Then
                    If StartPagePrinter(hPrinter) Then
                        ' bSuccess keeps its initial False when any earlier step fails, so a
                        ' failed open or start also reaches the error log below.
                        bSuccess = WritePrinter(hPrinter, pBytes, dwCount, dwWritten)
                        EndPagePrinter(hPrinter)
                    End If
                    EndDocPrinter(hPrinter)
                End If
                ClosePrinter(hPrinter)
            End If
        Catch ex As Exception
            frmDmsBase.LogError("DmsRawPrint_SendBytesToPrinter - Error: " & ex.Message)
        End Try

        If bSuccess = False Then
            ' SetLastError:=True on the declarations lets GetLastWin32Error return the code
            ' recorded by the most recent spooler call.
            Dim dwError As Int32 = Marshal.GetLastWin32Error()
            frmDmsBase.LogError("DmsRawPrint_SendBytesToPrinter - Printing to '" & szPrinterName & "' failed, Win32 error: " & dwError.ToString())
        End If
        Return bSuccess
    End Function

    ' // SendStringToPrinter()
    ' //
    ' // When the function is given an ASCII string, the
    ' // function sends the bytes to the selected printer queue using the
    ' // SendBytesToPrinter() function.
    Public Function SendStringToPrinter(szString As String)

        ' Text is sent as single-byte ANSI in the system code page, so characters outside that
        ' code page cannot reach the printer as typed.
        Try

            Dim pBytes As IntPtr
            ' This is the byte count of the string in the system ANSI code page, which can be larger
            ' than the character count when characters take two bytes.
            Dim dwCount = System.Text.Encoding.Default.GetByteCount(szString)
            ' StringToCoTaskMemAnsi adds a terminating zero that dwCount does not include, so
            ' "ABC" puts 4 bytes in memory but sends only the 3 text bytes.
            pBytes = Marshal.StringToCoTaskMemAnsi(szString)

            'Sends the string "as is" in ansi to the printer
            Dim bSent As Boolean = SendBytesToPrinter(szPrinterName, pBytes, dwCount)
            'Frees the unmanaged memory (Marshal Class)
            Marshal.FreeCoTaskMem(pBytes)
            Return bSent
        Catch ex As Exception
            frmDmsBase.LogError("DmsRawPrint_SendStringToPrinter - Error: " & ex.Message)
        End Try
        ' Reached only after an exception has been logged; the untyped function then returns
        ' Nothing, so callers should treat anything other than True as failure.
        Return Nothing
    End Function
    ''' <summary>
    ''' Persistent settings are created with the instance; each Select method reads its configured
    ''' queue name when it is called.
    ''' </summary>
    Private ReadOnly _settings As New DorleVo.PersistentSettings

    ''' <summary>
    ''' Select Windows Invoice Printer
    ''' </summary>
    Public Sub SelectInvoicePrinter()
        ' Sets the invoice queue; the constructor also calls this, so it is the default target.
        SelectPrinter(_settings.Settings.InvoicePrinter)
    End Sub
    ''' <summary>
    ''' Select Windows Receipt Printer
    ''' </summary>
    Public Sub SelectReceiptPrinter()
        SelectPrinter(_settings.Settings.ReceiptPrinter)
    End Sub

    ''' <summary>
    ''' Same pattern as the other Select methods: the setting supplies the queue name and any
    ''' exception from reading it is logged.
    ''' </summary>
    Public Sub SelectJobCardPrinter()
        Try
            SelectPrinter(_settings.Settings.JobCardPrinter)

        Catch ex As Exception
            frmDmsBase.LogError("DmsRawPrint_SelectJobCardPrinter - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub SelectPortraitReportPrinter()
        Try

            SelectPrinter(_settings.Settings.PortraitReportPrinter)
        Catch ex As Exception
            frmDmsBase.LogError("DmsRawPrint_SelectPortraitReportPrinter - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub SelectLandscapeReportPrinter()
        Try
            SelectPrinter(_settings.Settings.LandscapeReportPrinter)
        Catch ex As Exception
            frmDmsBase.LogError("DmsRawPrint_SelectLandscapeReportPrinter - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub SelectBarCodePrinter()
        Try
            SelectPrinter(_settings.Settings.BarCodePrinter)
        Catch ex As Exception
            frmDmsBase.LogError("DmsRawPrint_SelectBarCodePrinter - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Only stores the name, with no check that the queue exists; a wrong name surfaces later as an
    ''' OpenPrinter failure with its Win32 error logged.
    ''' </summary>
    Public Sub SelectPrinter(WindowsPrinterName As String)
        Try

            szPrinterName = WindowsPrinterName
        Catch ex As Exception
            frmDmsBase.LogError("DmsRawPrint_SelectPrinter - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the printer chooser modally and takes whatever PrinterName it exposes after it closes
    ''' as the new target.
    ''' </summary>
    Public Sub ChoosePrinter()
        Dim cPrinter As New frmChoosePrinter("")
        Try

            cPrinter.ShowDialog()
            szPrinterName = cPrinter.PrinterName
            SelectPrinter(cPrinter.PrinterName)
            cPrinter.Dispose()


            cPrinter = Nothing
            ' Forces a collection and waits for finalizers after the dialog has been disposed and
            ' its reference cleared.
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
            GC.WaitForPendingFinalizers()


            cPrinter = Nothing
            GC.Collect()
            GC.WaitForPendingFinalizers()
            GC.Collect()
            GC.WaitForPendingFinalizers()
        Catch ex As Exception
            frmDmsBase.LogError("DmsRawPrint_ChoosePrinter - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The invoice printer is preselected, so a new instance can print without a prior Select call.
    ''' </summary>
    Public Sub New()
        Try

            SelectInvoicePrinter()
        Catch ex As Exception
            frmDmsBase.LogError("DmsRawPrint_New - Error: " & ex.Message)
        End Try
    End Sub
End Class
